' Stand-in for the MapWinGIS ActiveX library (namespace MapWinGIS: Shapefile, Field, Extents, ICallback,
' the Map object of the map control and the enums), which cannot be had here (no COM). Only the members
' AquaToolDMA uses. A shapefile (.shp + .dbf) is read whole into memory at Open through
' NetTopologySuite.IO.Esri.Shapefile; enum values are those of MapWinGIS.
Imports NetTopologySuite.Geometries
Imports NetTopologySuite.IO.Esri.Dbf

Namespace MapWinGIS

    Public Enum tkCursorMode
        cmZoomIn = 0
        cmZoomOut = 1
        cmPan = 2
        cmSelection = 3
        cmNone = 4
    End Enum

    Public Enum ShpfileType
        SHP_POLYLINE = 3
        SHP_POLYGON = 5
        SHP_POLYLINEZ = 13
        SHP_POLYGONZ = 15
        SHP_POLYLINEM = 23
        SHP_POLYGONM = 25
    End Enum

    Public Enum FieldType
        STRING_FIELD = 0
        INTEGER_FIELD = 1
        DOUBLE_FIELD = 2
    End Enum

    Public Enum SelectMode
        INTERSECTION = 0
    End Enum

    Public Interface ICallback
        Sub [Error](ByVal KeyOfSender As String, ByVal ErrorMsg As String)
        Sub Progress(ByVal KeyOfSender As String, ByVal Percent As Integer, ByVal Message As String)
    End Interface

    Public Class Extents
        Friend xMin, yMin, xMax, yMax As Double

        ''' <summary>
        ''' This stub ignores zMin and zMax, whereas a MapWinGIS Extents also keeps the z bounds.
        ''' </summary>
        Public Sub SetBounds(ByVal xMin As Double, ByVal yMin As Double, ByVal zMin As Double, ByVal xMax As Double, ByVal yMax As Double, ByVal zMax As Double)
            Me.xMin = Math.Min(xMin, xMax) : Me.xMax = Math.Max(xMin, xMax)
            Me.yMin = Math.Min(yMin, yMax) : Me.yMax = Math.Max(yMin, yMax)
        End Sub
    End Class

    Public Class Field
        Public Property Name As String
        Public ReadOnly Property Type As FieldType

        Friend Sub New(ByVal nombre As String, ByVal tipo As FieldType)
            Name = nombre
            Type = tipo
        End Sub
    End Class

    Public Class Shapefile
        Private Shared ReadOnly Fabrica As New GeometryFactory()
        Private m_Archivo As String
        Private m_Tipo As Integer
        Private m_Campos As New List(Of Field)
        Private m_Valores As New List(Of Object())
        Friend Formas As New List(Of Geometry)
        Friend Envolvente As New Envelope()

        Public Function Open(ByVal ShapefileName As String, ByVal cBack As ICallback) As Boolean
            m_Campos.Clear() : m_Valores.Clear() : Formas.Clear()
            Envolvente = New Envelope()
            Try
                m_Archivo = Path.GetFullPath(ShapefileName)
                Dim opciones As New NetTopologySuite.IO.Esri.Shapefiles.Readers.ShapefileReaderOptions With {
                    .GeometryBuilderMode = NetTopologySuite.IO.Esri.Shapefiles.Readers.GeometryBuilderMode.IgnoreInvalidShapes}
                Using lector = NetTopologySuite.IO.Esri.Shapefile.OpenRead(m_Archivo, opciones)
                    m_Tipo = CInt(lector.ShapeType)
                    For Each c As Fields.DbfField In lector.Fields
                        Dim tipo As FieldType = FieldType.STRING_FIELD
                        If c.FieldType = DbfType.Numeric OrElse c.FieldType = DbfType.Float Then
                            tipo = If(c.NumericScale = 0 AndAlso c.Length < 10, FieldType.INTEGER_FIELD, FieldType.DOUBLE_FIELD)
                        End If
                        m_Campos.Add(New Field(c.Name, tipo))
                    Next
                    Dim borrado As Boolean, anterior As Integer = -1
                    Do While lector.Read(borrado)
                        Dim forma As Geometry = If(lector.Geometry, Fabrica.CreateGeometryCollection())
                        Formas.Add(forma)
                        If Not forma.IsEmpty Then Envolvente.ExpandToInclude(forma.EnvelopeInternal)
                        Dim fila(m_Campos.Count - 1) As Object
                        For i As Integer = 0 To m_Campos.Count - 1
                            Dim v As Object = lector.Fields(i).Value
                            Select Case m_Campos(i).Type
                                Case FieldType.INTEGER_FIELD : fila(i) = If(v Is Nothing, 0, Convert.ToInt32(v))
                                Case FieldType.DOUBLE_FIELD : fila(i) = If(v Is Nothing, 0.0, Convert.ToDouble(v))
                                Case Else : fila(i) = If(v Is Nothing, "", Convert.ToString(v).Trim())
                            End Select
                        Next
                        m_Valores.Add(fila)
                        Dim pct As Integer = If(lector.RecordCount > 0, CInt(100L * Formas.Count \ lector.RecordCount), 100)
                        If cBack IsNot Nothing AndAlso pct <> anterior Then cBack.Progress("", pct, "Leyendo " & Path.GetFileName(m_Archivo))
                        anterior = pct
                    Loop
                End Using
                Return True
            Catch ex As Exception
                m_Campos.Clear() : m_Valores.Clear() : Formas.Clear()
                If cBack IsNot Nothing Then cBack.Error("", "No se puede abrir " & ShapefileName & ": " & ex.Message)
                Return False
            End Try
        End Function

        Public ReadOnly Property ShapefileType As ShpfileType
            Get
                Return CType(m_Tipo, ShpfileType)
            End Get
        End Property

        Public ReadOnly Property NumShapes As Integer
            Get
                Return Formas.Count
            End Get
        End Property

        Public ReadOnly Property NumFields As Integer
            Get
                Return m_Campos.Count
            End Get
        End Property

        Public ReadOnly Property Field(ByVal FieldIndex As Integer) As Global.MapWinGIS.Field
            Get
                Return m_Campos(FieldIndex)
            End Get
        End Property

        Public ReadOnly Property CellValue(ByVal FieldIndex As Integer, ByVal ShapeIndex As Integer) As Object
            Get
                Return m_Valores(ShapeIndex)(FieldIndex)
            End Get
        End Property

        ''' <summary>
        ''' In this stub the call does nothing and always reports success. In MapWinGIS it puts the
        ''' attribute table into editing mode.
        ''' </summary>
        Public Function StartEditingTable() As Boolean
            Return True
        End Function

        ' Writes the field names back into the field descriptors of the .dbf header
        Public Function StopEditingTable() As Boolean
            ' Only the field names reach the disk here. Each one goes into the 11-byte name slot
            ' of its 32-byte descriptor, which follows the 32-byte file header, so field 2 starts
            ' at byte 96. A name is cut to 10 ASCII bytes and the rest of the slot is zero-filled.
            ' Cell values, types and widths stay as they were read.
            Using dbf As New FileStream(Path.ChangeExtension(m_Archivo, ".dbf"), FileMode.Open, FileAccess.ReadWrite)
                For i As Integer = 0 To m_Campos.Count - 1
                    Dim nombre(10) As Byte
                    Dim b() As Byte = Text.Encoding.ASCII.GetBytes(m_Campos(i).Name)
                    Array.Copy(b, nombre, Math.Min(b.Length, 10))
                    dbf.Seek(32 + 32 * i, SeekOrigin.Begin)
                    dbf.Write(nombre, 0, 11)
                Next
            End Using
            Return True
        End Function

        ' Result: the indexes of the shapes that the box, widened by Tolerance, touches
        Public Function SelectShapes(ByVal BoundBox As Extents, ByVal Tolerance As Double, ByVal SelectMode As SelectMode, ByRef Result As Object) As Boolean
            Dim caja As Geometry
            If BoundBox.xMin = BoundBox.xMax AndAlso BoundBox.yMin = BoundBox.yMax Then
                caja = Fabrica.CreatePoint(New Coordinate(BoundBox.xMin, BoundBox.yMin))
            Else
                caja = Fabrica.ToGeometry(New Envelope(BoundBox.xMin, BoundBox.xMax, BoundBox.yMin, BoundBox.yMax))
            End If
            Dim hits As New List(Of Integer)
            For i As Integer = 0 To Formas.Count - 1
                If Formas(i).IsEmpty Then Continue For
                If If(Tolerance > 0, Formas(i).IsWithinDistance(caja, Tolerance), Formas(i).Intersects(caja)) Then hits.Add(i)
            Next
            Result = hits.ToArray()
            Return hits.Count > 0
        End Function
    End Class

    ' The Map object behind the map control (AxMap.GetOcx): the layers, bottom (position 0) to top
    Public Class Map
        Friend Class Capa
            Public Handle As Integer
            Public Nombre As String = ""
            Public Visible As Boolean
            Public Forma As Shapefile
            Public Relleno As Color = Color.LightGray
            Public Linea As Color = Color.Black
            Public RellenoForma(), LineaForma() As Color
        End Class

        Friend Capas As New List(Of Capa)
        Private m_Control As AxMapWinGIS.AxMap
        ' The legend bound to this map, repainted when a layer colour changes
        Friend Leyenda As Control

        Friend Sub New(ByVal control As AxMapWinGIS.AxMap)
            m_Control = control
        End Sub

        Friend Function DameCapa(ByVal LayerHandle As Integer) As Capa
            Return Capas.Find(Function(c) c.Handle = LayerHandle)
        End Function

        Public Property LayerName(ByVal LayerHandle As Integer) As String
            Get
                Dim c As Capa = DameCapa(LayerHandle)
                Return If(c Is Nothing, "", c.Nombre)
            End Get
            Set(ByVal value As String)
                Dim c As Capa = DameCapa(LayerHandle)
                If c IsNot Nothing Then c.Nombre = value
            End Set
        End Property

        Public ReadOnly Property LayerHandle(ByVal LayerPosition As Integer) As Integer
            Get
                Return If(LayerPosition >= 0 AndAlso LayerPosition < Capas.Count, Capas(LayerPosition).Handle, -1)
            End Get
        End Property

        Friend Function AddLayer(ByVal Objeto As Object, ByVal Visible As Boolean) As Integer
            ' Only a Shapefile is accepted here, and any other object makes the CType throw.
            ' MapWinGIS also accepts image layers.
            Dim c As New Capa With {.Forma = CType(Objeto, Shapefile), .Visible = Visible}
            While DameCapa(c.Handle) IsNot Nothing
                c.Handle += 1
            End While
            c.RellenoForma = Enumerable.Repeat(c.Relleno, c.Forma.NumShapes).ToArray()
            c.LineaForma = Enumerable.Repeat(c.Linea, c.Forma.NumShapes).ToArray()
            Capas.Add(c)
            If Capas.Count = 1 Then m_Control.ZoomToMaxExtents()
            m_Control.Invalidate()
            Return c.Handle
        End Function

        Friend Sub RemoveLayer(ByVal LayerHandle As Integer)
            Capas.Remove(DameCapa(LayerHandle))
            m_Control.Invalidate()
        End Sub

        ' Puts the layers in the order of the given handles (bottom first)
        Friend Sub Ordenar(ByVal orden As IEnumerable(Of Integer))
            Capas = orden.Select(Function(h) DameCapa(h)).Where(Function(c) c IsNot Nothing).ToList()
            m_Control.Invalidate()
        End Sub
    End Class

End Namespace
