' Stand-in for the scheme-drawing ActiveX control "Esquema" (SolvaNix) and its AxHost wrapper
' AxSolvaNix.AxEsquema, which cannot be had here (no COM, and an AxHost cannot be shown under Mono).
' A plain UserControl with the members, events and event classes AquaToolDMA uses: it keeps the
' elements of the scheme, draws them, lets the user place and link them from a palette of the
' application's element types, and reads and writes the scheme file as the XML that the scheme
' import (AquaTool.ImportarEsquema) parses: Esquema/Elementos/<16 containers>/Elemento records with
' gfCodSig, Tipo, Nombre, NumeroPantalla, posX, posY, NudoOrigen, NudoDestino, ConecSec1, ConecSec2
' and Trazado/Punto/X,Y. World coordinates grow rightwards and upwards.
Namespace AxSolvaNix

    Public Class __Esquema_CreacionNuevoElementoEvent
        Public tipo As String
        Public elemIni As Integer
        Public elemFin As Integer
        Public Sub New(ByVal tipo As String, ByVal elemIni As Integer, ByVal elemFin As Integer)
            Me.tipo = tipo
            Me.elemIni = elemIni
            Me.elemFin = elemFin
        End Sub
    End Class

    Public Class __Esquema_EditarElementoEvent
        Public gfCodSIG As Integer
        Public Sub New(ByVal gfCodSIG As Integer)
            Me.gfCodSIG = gfCodSIG
        End Sub
    End Class

    Public Class __Esquema_PeticionBorradoEvent
        Public gfCodSIG As Integer
        Public Sub New(ByVal gfCodSIG As Integer)
            Me.gfCodSIG = gfCodSIG
        End Sub
    End Class

    Public Class __Esquema_AdjuntarArchivoEvent
        Public gfCodSIG As Integer
        Public Sub New(ByVal gfCodSIG As Integer)
            Me.gfCodSIG = gfCodSIG
        End Sub
    End Class

    Public Class __Esquema_AdjuntarVerEvent
        Public gfCodSIG As Integer
        Public Sub New(ByVal gfCodSIG As Integer)
            Me.gfCodSIG = gfCodSIG
        End Sub
    End Class

    Public Delegate Sub __Esquema_CreacionNuevoElementoEventHandler(ByVal sender As Object, ByVal e As __Esquema_CreacionNuevoElementoEvent)
    Public Delegate Sub __Esquema_EditarElementoEventHandler(ByVal sender As Object, ByVal e As __Esquema_EditarElementoEvent)
    Public Delegate Sub __Esquema_PeticionBorradoEventHandler(ByVal sender As Object, ByVal e As __Esquema_PeticionBorradoEvent)
    Public Delegate Sub __Esquema_AdjuntarArchivoEventHandler(ByVal sender As Object, ByVal e As __Esquema_AdjuntarArchivoEvent)
    Public Delegate Sub __Esquema_AdjuntarVerEventHandler(ByVal sender As Object, ByVal e As __Esquema_AdjuntarVerEvent)

    Public Class AxEsquema
        Inherits UserControl
        Implements ISupportInitialize

        Private Class Elemento
            Public Cod, Tipo, NumUser As Integer
            Public Nombre As String
            Public Pos As PointF
            Public Origen, Destino As Integer
            Public ConecSec1 As Integer = -1
            Public ConecSec2 As Integer = -1
            Public Trazado As New List(Of PointF)
        End Class

        Private Shared ReadOnly Contenedores() As String = {"Nudo", "Embalse", "Aportacion", "Demanda", "Conduccion1", "Conduccion2", _
            "Conduccion3", "Conduccion4", "Conduccion5", "Acuifero", "Centralhidro", "Retorno", "Union", "Recarga", "Bombeo", "Toma"}

        Public Event CreacionNuevoElemento As __Esquema_CreacionNuevoElementoEventHandler
        Public Event EditarElemento As __Esquema_EditarElementoEventHandler
        Public Event PeticionBorrado As __Esquema_PeticionBorradoEventHandler
        Public Event AdjuntarArchivo As __Esquema_AdjuntarArchivoEventHandler
        Public Event AdjuntarVer As __Esquema_AdjuntarVerEventHandler

        Private Elementos As New List(Of Elemento)
        Private Actual As Elemento
        Private TipoActivo As Integer
        Private EnlOrigen As Elemento
        Private EnlPuntos As List(Of PointF)
        Private Raton As Point
        Private Arrastre As Point?
        Private Aviso As String = ""
        Private Vista As New PointF(0, 600)
        Private Escala As Single = 1
        Private Paleta As New ToolStrip
        Private MenuContextual As New ContextMenuStrip

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            Paleta.Items.AddRange(New ToolStripItem() {Boton("Seleccionar", 0), Boton("Nudo", 10), Boton("Embalse", 12), Boton("Demanda", 30), _
                Grupo("Acuífero", Item("Depósito", 110), Item("Manantial", 111), Item("Unicelular", 112), Item("Pluricelular", 113), _
                      Item("Rectangular homogéneo 1 río", 115), Item("Rectangular 2 ríos", 116), Item("Autovalores", 117)), _
                Boton("Aportación", 20), _
                Grupo("Conducción", Item("Tipo 1", 50), Item("Tipo 2", 51), Item("Tipo 3", 52), Item("Tipo 4", 53), Item("Tipo 5", 54)), _
                Boton("Toma", 40), Boton("Retorno", 90), Boton("Bombeo", 60), Boton("Recarga", 70), Boton("Central", 80)})
            Paleta.ShowItemToolTips = False
            Controls.Add(Paleta)
            MenuContextual.Items.Add(Traduce("Adjuntar archivo..."), Nothing, Sub() Lanza(Sub() RaiseEvent AdjuntarArchivo(Me, New __Esquema_AdjuntarArchivoEvent(CodigoElemento))))
            MenuContextual.Items.Add(Traduce("Ver archivo adjunto"), Nothing, Sub() Lanza(Sub() RaiseEvent AdjuntarVer(Me, New __Esquema_AdjuntarVerEvent(CodigoElemento))))
        End Sub

        ' Textos de la paleta y del menú en inglés, cuando la interfaz está en inglés.
        Private Shared ReadOnly Ingles As New Dictionary(Of String, String) From {{"Seleccionar", "Select"}, {"Nudo", "Node"}, {"Embalse", "Reservoir"}, _
            {"Demanda", "Demand"}, {"Acuífero", "Aquifer"}, {"Depósito", "Tank"}, {"Manantial", "Spring"}, {"Unicelular", "Single-cell"}, _
            {"Pluricelular", "Multicell"}, {"Rectangular homogéneo 1 río", "Homogeneous rectangular 1 river"}, {"Rectangular 2 ríos", "Rectangular 2 rivers"}, _
            {"Autovalores", "Eigenvalues"}, {"Aportación", "Inflow"}, {"Conducción", "Conduit"}, {"Tipo 1", "Type 1"}, {"Tipo 2", "Type 2"}, _
            {"Tipo 3", "Type 3"}, {"Tipo 4", "Type 4"}, {"Tipo 5", "Type 5"}, {"Toma", "Intake"}, {"Retorno", "Return"}, {"Bombeo", "Pumping"}, _
            {"Recarga", "Recharge"}, {"Central", "Hydro plant"}, {"Adjuntar archivo...", "Attach file..."}, {"Ver archivo adjunto", "View attached file"}}

        Private Shared Function Traduce(ByVal es As String) As String
            If Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName = "en" AndAlso Ingles.ContainsKey(es) Then Return Ingles(es)
            Return es
        End Function

        Private Function Boton(ByVal texto As String, ByVal tipo As Integer) As ToolStripItem
            Return New ToolStripButton(Traduce(texto), Nothing, AddressOf Paleta_Click) With {.Tag = tipo}
        End Function

        Private Function Item(ByVal texto As String, ByVal tipo As Integer) As ToolStripItem
            Return New ToolStripMenuItem(Traduce(texto), Nothing, AddressOf Paleta_Click) With {.Tag = tipo}
        End Function

        Private Function Grupo(ByVal texto As String, ByVal ParamArray items() As ToolStripItem) As ToolStripItem
            Dim d As New ToolStripDropDownButton(Traduce(texto))
            d.DropDownItems.AddRange(items)
            Return d
        End Function

        Private Sub Paleta_Click(ByVal sender As Object, ByVal e As EventArgs)
            TipoActivo = CInt(CType(sender, ToolStripItem).Tag)
            EnlPuntos = Nothing
            For Each b As ToolStripItem In Paleta.Items
                If TypeOf b Is ToolStripButton Then CType(b, ToolStripButton).Checked = (CInt(b.Tag) = TipoActivo)
            Next
            Aviso = If(TipoActivo = 0, "", NombreTipo(TipoActivo) & If(EsEnlace(TipoActivo), ": pulse el elemento de origen", ": pulse en el esquema para situarlo"))
            Invalidate()
        End Sub

#Region "Tipos"
        Private Shared Function NombreTipo(ByVal t As Integer) As String
            Select Case t
                Case 10, 11 : Return "Nudo"
                Case 12 : Return "Embalse"
                Case 20 : Return "Aportación"
                Case 30 : Return "Demanda"
                Case 40 : Return "Toma"
                Case 50 To 54 : Return "Conducción tipo" & (t - 49)
                Case 60 : Return "Bombeo"
                Case 70 : Return "Recarga"
                Case 80 : Return "Central Hidroeléctrica"
                Case 90 : Return "Retorno"
                Case 110 To 117 : Return "Acuífero"
            End Select
            Return "Elemento"
        End Function

        ' Nudos y embalses comparten una serie de números de pantalla, y también los tipos de acuífero.
        Private Shared Function Serie(ByVal t As Integer) As String
            Return If(t >= 10 AndAlso t <= 12, "Nudo", NombreTipo(t))
        End Function

        Private Shared Function Contenedor(ByVal t As Integer) As String
            Select Case t
                Case 10, 11 : Return "Nudo"
                Case 12 : Return "Embalse"
                Case 20 : Return "Aportacion"
                Case 30 : Return "Demanda"
                Case 40 : Return "Toma"
                Case 50 To 54 : Return "Conduccion" & (t - 49)
                Case 60 : Return "Bombeo"
                Case 70 : Return "Recarga"
                Case 80 : Return "Centralhidro"
                Case 90 : Return "Retorno"
                Case 110 To 117 : Return "Acuifero"
            End Select
            Return "Union"
        End Function

        Private Shared Function ColorTipo(ByVal t As Integer) As Color
            Select Case t
                Case 10, 11 : Return Color.RoyalBlue
                Case 12 : Return Color.Teal
                Case 20 : Return Color.DeepSkyBlue
                Case 30 : Return Color.DarkOrange
                Case 40 : Return Color.OrangeRed
                Case 50 To 54 : Return Color.Blue
                Case 60 : Return Color.Purple
                Case 70 : Return Color.Sienna
                Case 80 : Return Color.DarkGoldenrod
                Case 90 : Return Color.ForestGreen
                Case 110 To 117 : Return Color.SaddleBrown
            End Select
            Return Color.Gray
        End Function

        Private Shared Function EsEnlace(ByVal t As Integer) As Boolean
            Return t = 20 OrElse t = 40 OrElse (t >= 50 AndAlso t <= 54) OrElse t = 60 OrElse t = 70 OrElse t = 80 OrElse t = 90
        End Function

        Private Shared Function EsNudo(ByVal el As Elemento) As Boolean
            Return el IsNot Nothing AndAlso (el.Tipo = 10 OrElse el.Tipo = 11 OrElse el.Tipo = 12)
        End Function

        Private Shared Function EsAcuifero(ByVal el As Elemento) As Boolean
            Return el IsNot Nothing AndAlso el.Tipo >= 110 AndAlso el.Tipo <= 117
        End Function

        ' Extremos admitidos para cada enlace (el = Nothing es un punto libre del esquema)
        Private Shared Function ExtremoValido(ByVal t As Integer, ByVal el As Elemento, ByVal origen As Boolean) As Boolean
            Select Case t
                Case 20 : Return If(origen, el Is Nothing, EsNudo(el))
                Case 90 : Return origen OrElse EsNudo(el)
                Case 40 : Return If(origen, EsNudo(el) AndAlso el.NumUser >= 1, el IsNot Nothing AndAlso el.Tipo = 30)
                Case 60 : Return If(origen, EsAcuifero(el), EsNudo(el))
                Case 70 : Return If(origen, EsNudo(el), EsAcuifero(el))
            End Select
            Return EsNudo(el)
        End Function
#End Region

#Region "Elemento actual"
        Public ReadOnly Property CodigoElemento() As Integer
            Get
                Return If(Actual Is Nothing, -1, Actual.Cod)
            End Get
        End Property

        Public ReadOnly Property TipoElemento() As Integer
            Get
                Return If(Actual Is Nothing, -1, Actual.Tipo)
            End Get
        End Property

        Public Property NombreElemento() As String
            Get
                Return If(Actual Is Nothing, "", Actual.Nombre)
            End Get
            Set(ByVal value As String)
                If Actual IsNot Nothing Then Actual.Nombre = value : Invalidate()
            End Set
        End Property

        Public Property NumeroPantallaElemento() As Integer
            Get
                Return If(Actual Is Nothing, -1, Actual.NumUser)
            End Get
            Set(ByVal value As Integer)
                If Actual IsNot Nothing Then Actual.NumUser = value : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' In this stub, OcxState is only stored and never read. In AxHost it carries the persisted
        ''' state of the ActiveX control, which is applied when the control is created.
        ''' </summary>
        Public Property OcxState() As AxHost.State

        Public ReadOnly Property Picture() As Image
            Get
                Dim bmp As New Bitmap(Math.Max(ClientSize.Width, 1), Math.Max(ClientSize.Height, 1))
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(BackColor)
                    Dibujar(g)
                End Using
                Return bmp
            End Get
        End Property

        Private Function Busca(ByVal cod As Integer) As Elemento
            Return Elementos.Find(Function(el) el.Cod = cod)
        End Function

        Public Function Seleccionar(ByVal agfCodSig As Integer) As Integer
            Actual = Busca(agfCodSig)
            Invalidate()
            Return CodigoElemento
        End Function

        Public Function SeleccionarCentrarElemento(ByVal agfCodSig As Integer) As Integer
            If Seleccionar(agfCodSig) <> -1 Then Centrar(Actual.Pos, Escala)
            Return CodigoElemento
        End Function

        Public Function BorrarElemento() As Short
            If Actual Is Nothing Then Return 0
            Elementos.Remove(Actual)
            Actual = Nothing
            Invalidate()
            Return 1
        End Function

        Public Function ModificaVarios_NumUser(ByRef cods() As Integer, ByRef nums() As Integer) As Boolean
            ModificaVarios_NumUser = True
            For i As Integer = 0 To cods.Length - 1
                Dim el As Elemento = Busca(cods(i))
                If el Is Nothing Then ModificaVarios_NumUser = False Else el.NumUser = nums(i)
            Next
            Invalidate()
        End Function

        Public Function ModificaVarios_Nombres(ByRef cods() As Integer, ByRef nombres() As String) As Boolean
            ModificaVarios_Nombres = True
            For i As Integer = 0 To cods.Length - 1
                Dim el As Elemento = Busca(cods(i))
                If el Is Nothing Then ModificaVarios_Nombres = False Else el.Nombre = nombres(i)
            Next
            Invalidate()
        End Function

        ' Relaciones secundarias: el primer par de cada origen va a ConecSec1 y el segundo a ConecSec2
        Public Function ModificaVarios_ConecSec(ByRef origenes() As Integer, ByRef destinos() As Integer, Optional ByRef borraAnteriores As Boolean = True) As String
            Dim Resultado As String = ""
            Dim Vistos As New List(Of Elemento)
            If borraAnteriores Then
                For Each el As Elemento In Elementos
                    el.ConecSec1 = -1
                    el.ConecSec2 = -1
                Next
            End If
            For i As Integer = 0 To origenes.Length - 1
                Dim el As Elemento = Busca(origenes(i))
                If el Is Nothing Then
                    If origenes(i) > 0 Then Resultado &= "Elemento " & origenes(i) & " no encontrado" & vbCrLf
                ElseIf Not Vistos.Contains(el) Then
                    Vistos.Add(el)
                    el.ConecSec1 = destinos(i)
                    el.ConecSec2 = -1
                ElseIf el.ConecSec2 = -1 Then
                    el.ConecSec2 = destinos(i)
                Else
                    Resultado &= "Elemento " & origenes(i) & ": más de dos relaciones secundarias" & vbCrLf
                End If
            Next
            Invalidate()
            Return Resultado
        End Function
#End Region

#Region "Archivo"
        Public Sub ArchivoAbrir(ByRef archNombre As String)
            Dim Nuevos As New List(Of Elemento)
            If File.Exists(archNombre) Then
                For Each x As XElement In XDocument.Load(archNombre).Root.Element("Elementos").Elements().Elements()
                    Dim el As New Elemento With {.Cod = CInt(Num(x, "gfCodSig")), .Tipo = CInt(Num(x, "Tipo")), .Nombre = CStr(x.Element("Nombre")), _
                        .NumUser = CInt(Num(x, "NumeroPantalla")), .Pos = New PointF(Num(x, "posX"), Num(x, "posY")), _
                        .Origen = CInt(Num(x, "NudoOrigen")), .Destino = CInt(Num(x, "NudoDestino")), _
                        .ConecSec1 = CInt(Num(x, "ConecSec1", -1)), .ConecSec2 = CInt(Num(x, "ConecSec2", -1))}
                    For Each p As XElement In x.Descendants("Punto")
                        el.Trazado.Add(New PointF(Num(p, "X"), Num(p, "Y")))
                    Next
                    Nuevos.Add(el)
                Next
            End If
            Elementos = Nuevos
            Actual = Nothing
            EnlPuntos = Nothing
            If Elementos.Count > 0 Then
                Dim pts As List(Of PointF) = Elementos.SelectMany(Function(el) el.Trazado.Concat({el.Pos})).ToList
                Dim x0 As Single = pts.Min(Function(p) p.X), x1 As Single = pts.Max(Function(p) p.X)
                Dim y0 As Single = pts.Min(Function(p) p.Y), y1 As Single = pts.Max(Function(p) p.Y)
                Centrar(New PointF((x0 + x1) / 2, (y0 + y1) / 2), _
                        CSng(Math.Min(1, Math.Min((AreaUtil.Width - 80) / Math.Max(x1 - x0, 1), (AreaUtil.Height - 60) / Math.Max(y1 - y0, 1)))))
            End If
            Invalidate()
        End Sub

        Private Shared Function Num(ByVal x As XElement, ByVal nombre As String, Optional ByVal defecto As Single = 0) As Single
            Dim v As XElement = x.Element(nombre)
            If v Is Nothing OrElse v.Value.Trim = "" Then Return defecto
            Return Single.Parse(v.Value.Replace(",", "."), CultureInfo.InvariantCulture)
        End Function

        Public Sub ArchivoGuardar(ByRef archNombre As String)
            If String.IsNullOrEmpty(archNombre) Then Return
            Dim Raiz As New XElement("Elementos")
            For Each nombre As String In Contenedores
                Raiz.Add(New XElement(nombre, From el In Elementos Where Contenedor(el.Tipo) = nombre Select _
                    New XElement("Elemento", New XElement("gfCodSig", el.Cod), New XElement("Tipo", el.Tipo), New XElement("Nombre", el.Nombre), _
                        New XElement("NumeroPantalla", el.NumUser), New XElement("posX", el.Pos.X), New XElement("posY", el.Pos.Y), _
                        New XElement("NudoOrigen", el.Origen), New XElement("NudoDestino", el.Destino), _
                        New XElement("ConecSec1", el.ConecSec1), New XElement("ConecSec2", el.ConecSec2), _
                        New XElement("Trazado", From p In el.Trazado Select New XElement("Punto", New XElement("X", p.X), New XElement("Y", p.Y))))))
            Next
            Dim Documento As New XDocument(New XElement("Esquema", Raiz))
            Documento.Save(archNombre)
        End Sub
#End Region

#Region "Dibujo"
        Private ReadOnly Property AreaUtil() As Size
            Get
                Return New Size(Math.Max(ClientSize.Width, 200), Math.Max(ClientSize.Height - Paleta.Height, 150))
            End Get
        End Property

        Private Sub Centrar(ByVal p As PointF, ByVal esc As Single)
            Escala = esc
            Vista = New PointF(p.X - AreaUtil.Width / 2.0F / Escala, p.Y + AreaUtil.Height / 2.0F / Escala)
            Invalidate()
        End Sub

        Private Function APantalla(ByVal p As PointF) As PointF
            Return New PointF((p.X - Vista.X) * Escala, (Vista.Y - p.Y) * Escala + Paleta.Height)
        End Function

        Private Function AMundo(ByVal p As Point) As PointF
            Return New PointF(Vista.X + p.X / Escala, Vista.Y - (p.Y - Paleta.Height) / Escala)
        End Function

        Private Shared Function Dist(ByVal a As PointF, ByVal b As PointF) As Single
            Return CSng(Math.Sqrt((a.X - b.X) ^ 2 + (a.Y - b.Y) ^ 2))
        End Function

        Private Shared Function DistSegmento(ByVal p As PointF, ByVal a As PointF, ByVal b As PointF) As Single
            Dim dx As Single = b.X - a.X, dy As Single = b.Y - a.Y
            Dim l2 As Single = dx * dx + dy * dy
            Dim t As Single = If(l2 = 0, 0, Math.Max(0, Math.Min(1, ((p.X - a.X) * dx + (p.Y - a.Y) * dy) / l2)))
            Return Dist(p, New PointF(a.X + t * dx, a.Y + t * dy))
        End Function

        ' Elemento bajo el ratón: primero los elementos puntuales, después los enlaces
        Private Function ElementoEn(ByVal p As Point, Optional ByVal soloPuntos As Boolean = False) As Elemento
            For i As Integer = Elementos.Count - 1 To 0 Step -1
                If Not EsEnlace(Elementos(i).Tipo) AndAlso Dist(APantalla(Elementos(i).Pos), p) <= 9 Then Return Elementos(i)
            Next
            If soloPuntos Then Return Nothing
            For i As Integer = Elementos.Count - 1 To 0 Step -1
                Dim el As Elemento = Elementos(i)
                If EsEnlace(el.Tipo) Then
                    For k As Integer = 0 To el.Trazado.Count - 2
                        If DistSegmento(p, APantalla(el.Trazado(k)), APantalla(el.Trazado(k + 1))) <= 5 Then Return el
                    Next
                End If
            Next
            Return Nothing
        End Function

        Private Shared Sub Flecha(ByVal g As Graphics, ByVal c As Color, ByVal a As PointF, ByVal b As PointF)
            Dim d As Single = Dist(a, b)
            If d < 12 Then Return
            Dim ux As Single = (b.X - a.X) / d, uy As Single = (b.Y - a.Y) / d
            Dim p As New PointF(b.X - ux * 8, b.Y - uy * 8)
            Dim q As New PointF(p.X - ux * 9, p.Y - uy * 9)
            Using br As New SolidBrush(c)
                g.FillPolygon(br, New PointF() {p, New PointF(q.X - uy * 4, q.Y + ux * 4), New PointF(q.X + uy * 4, q.Y - ux * 4)})
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dibujar(e.Graphics)
        End Sub

        Private Sub Dibujar(ByVal g As Graphics)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using Discontinua As New Pen(Color.DimGray, 1) With {.DashStyle = DashStyle.Dash}
                For Each el As Elemento In Elementos
                    For Each cs As Integer In {el.ConecSec1, el.ConecSec2}
                        Dim d As Elemento = If(cs = -1, Nothing, Busca(cs))
                        If d IsNot Nothing Then
                            ' arqueada, para que no quede tapada por un enlace entre los mismos elementos
                            Dim a As PointF = APantalla(el.Pos), b As PointF = APantalla(d.Pos)
                            Dim c As New PointF((a.X + b.X) / 2 + (b.Y - a.Y) / 5, (a.Y + b.Y) / 2 - (b.X - a.X) / 5)
                            g.DrawBezier(Discontinua, a, c, c, b)
                            Flecha(g, Color.DimGray, c, b)
                        End If
                    Next
                Next
            End Using
            For Each el As Elemento In Elementos.Where(Function(x) EsEnlace(x.Tipo))
                Dim pts() As PointF = el.Trazado.Select(Function(p) APantalla(p)).ToArray
                If pts.Length > 1 Then
                    Using lapiz As New Pen(If(el Is Actual, Color.Red, ColorTipo(el.Tipo)), If(el Is Actual, 3, 2))
                        g.DrawLines(lapiz, pts)
                    End Using
                    Flecha(g, ColorTipo(el.Tipo), pts(pts.Length - 2), pts(pts.Length - 1))
                End If
            Next
            For Each el As Elemento In Elementos.Where(Function(x) Not EsEnlace(x.Tipo))
                Dim s As PointF = APantalla(el.Pos)
                Using br As New SolidBrush(ColorTipo(el.Tipo))
                    Select Case el.Tipo
                        Case 12 : g.FillPolygon(br, New PointF() {New PointF(s.X, s.Y - 8), New PointF(s.X + 8, s.Y + 6), New PointF(s.X - 8, s.Y + 6)})
                        Case 30 : g.FillRectangle(br, s.X - 6, s.Y - 6, 12, 12)
                        Case 110 To 117 : g.FillRectangle(br, s.X - 9, s.Y - 5, 18, 10)
                        Case Else : g.FillEllipse(br, s.X - 6, s.Y - 6, 12, 12)
                    End Select
                End Using
                If el Is Actual Then g.DrawRectangle(Pens.Red, s.X - 10, s.Y - 10, 20, 20)
            Next
            For Each el As Elemento In Elementos
                Dim s As PointF = APantalla(el.Pos)
                g.DrawString(el.Nombre, Font, Brushes.Black, s.X + 8, s.Y + If(EsEnlace(el.Tipo), -16, 4))
            Next
            If EnlPuntos IsNot Nothing Then
                Dim pts As List(Of PointF) = EnlPuntos.Select(Function(p) APantalla(p)).ToList
                pts.Add(Raton)
                g.DrawLines(Pens.Gray, pts.ToArray)
            End If
            g.DrawString(Aviso, Font, Brushes.DarkRed, 4, ClientSize.Height - Font.Height - 4)
        End Sub
#End Region

#Region "Ratón y teclado"
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Raton = e.Location
            Dim el As Elemento = ElementoEn(e.Location, EsEnlace(TipoActivo) AndAlso e.Button = MouseButtons.Left)
            If e.Button = MouseButtons.Right Then
                EnlPuntos = Nothing
                If el IsNot Nothing Then
                    Actual = el
                    MenuContextual.Show(Me, e.Location)
                End If
            ElseIf e.Button <> MouseButtons.Left Then
                Return
            ElseIf TipoActivo = 0 OrElse (el IsNot Nothing AndAlso Not EsEnlace(TipoActivo)) Then
                Actual = el
                If el Is Nothing Then Arrastre = e.Location
            ElseIf Not EsEnlace(TipoActivo) Then
                Crear(TipoActivo, AMundo(e.Location), 0, 0, New List(Of PointF))
            ElseIf EnlPuntos Is Nothing Then
                If ExtremoValido(TipoActivo, el, True) Then
                    EnlOrigen = el
                    EnlPuntos = New List(Of PointF) From {If(el Is Nothing, AMundo(e.Location), el.Pos)}
                    Aviso = NombreTipo(TipoActivo) & ": pulse el elemento de destino (en blanco, un punto intermedio; Esc anula)"
                Else
                    Aviso = NombreTipo(TipoActivo) & ": el elemento de origen no es válido"
                End If
            ElseIf el Is Nothing Then
                EnlPuntos.Add(AMundo(e.Location))
            ElseIf el IsNot EnlOrigen AndAlso ExtremoValido(TipoActivo, el, False) Then
                Dim pts As List(Of PointF) = EnlPuntos
                pts.Add(el.Pos)
                EnlPuntos = Nothing
                Aviso = NombreTipo(TipoActivo) & ": pulse el elemento de origen"
                Crear(TipoActivo, Nothing, If(EnlOrigen Is Nothing, 0, EnlOrigen.Cod), el.Cod, pts)
            Else
                Aviso = NombreTipo(TipoActivo) & ": el elemento de destino no es válido"
            End If
            Invalidate()
        End Sub

        Private Sub Crear(ByVal tipo As Integer, ByVal pos As PointF, ByVal ini As Integer, ByVal fin As Integer, ByVal trazado As List(Of PointF))
            Dim el As New Elemento With {.Tipo = tipo, .Origen = ini, .Destino = fin, .Trazado = trazado, .Pos = pos, _
                .Cod = Elementos.Select(Function(x) x.Cod).DefaultIfEmpty(0).Max + 1, _
                .NumUser = Elementos.Where(Function(x) Serie(x.Tipo) = Serie(tipo)).Select(Function(x) x.NumUser).DefaultIfEmpty(0).Max + 1}
            el.Nombre = NombreTipo(tipo) & " nº " & el.NumUser
            If trazado.Count > 1 Then
                Dim k As Integer = (trazado.Count - 2) \ 2
                el.Pos = New PointF((trazado(k).X + trazado(k + 1).X) / 2, (trazado(k).Y + trazado(k + 1).Y) / 2)
            End If
            Elementos.Add(el)
            Actual = el
            Invalidate()
            Lanza(Sub() RaiseEvent CreacionNuevoElemento(Me, New __Esquema_CreacionNuevoElementoEvent(CStr(tipo), ini, fin)))
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Arrastre.HasValue AndAlso e.Button = MouseButtons.Left Then
                Vista = New PointF(Vista.X - (e.X - Arrastre.Value.X) / Escala, Vista.Y + (e.Y - Arrastre.Value.Y) / Escala)
                Arrastre = e.Location
                Invalidate()
            End If
            Raton = e.Location
            If EnlPuntos IsNot Nothing Then Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Arrastre = Nothing
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim w As PointF = AMundo(e.Location)
            Escala *= If(e.Delta > 0, 1.25F, 0.8F)
            Vista = New PointF(w.X - e.X / Escala, w.Y + (e.Y - Paleta.Height) / Escala)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim el As Elemento = ElementoEn(e.Location)
            If el IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso EnlPuntos Is Nothing Then
                Actual = el
                Invalidate()
                Lanza(Sub() RaiseEvent EditarElemento(Me, New __Esquema_EditarElementoEvent(el.Cod)))
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Delete AndAlso Actual IsNot Nothing Then
                Lanza(Sub() RaiseEvent PeticionBorrado(Me, New __Esquema_PeticionBorradoEvent(Actual.Cod)))
            ElseIf e.KeyCode = Keys.Escape Then
                EnlPuntos = Nothing
                Invalidate()
            End If
        End Sub
#End Region

        ' Como en el control ActiveX, la excepción de quien atiende un evento no vuelve al control: se anota en la salida de errores
        Private Sub Lanza(ByVal evento As Action)
            Try
                evento()
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            End Try
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, whereas AxHost uses them to defer
        ''' creating the ActiveX control until initialization ends.
        ''' </summary>
        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
