' Shows the water-body map in this form: it loads shapefile layers into a map control and its
' legend, keeps the shared layer table m_Capas and the data store in step with layer names,
' colours, order and groups, and turns clicks into selections and element-edit requests.
' CargarCapa is the single entry point for loading a layer. It ends in CapaSeleccionada, which
' sets m_Handle and RowCapa. The toolbar, mouse and SelecElems code all act on that pair. A click
' first goes to AxMap1_MouseUpEvent, which stores the hit shape's ID in GisElem. A double-click
' then looks up that ID and raises EditarElemento. LoadDBF and LoadTable turn a shapefile's
' attribute table into a DataTable keyed by shape index.
#Region "Imports Statements"

Imports OleDb
Imports System.Data.SqlClient

Imports System.IO
Imports System.Collections.Generic

#End Region

Partial Public Class Masas
    Implements MapWinGIS.ICallback

    Public Event CerrandoForm()

    ''' <summary>
    ''' Handle of the layer that the toolbar, selection and colour code act on. It is set by
    ''' CapaSeleccionada and SelecElems.
    ''' </summary>
    Private m_Handle As Integer
    ''' <summary>
    ''' Index into m_Capas of the row whose Capa matches the layer in m_Handle. If no row matches,
    ''' it keeps its previous value.
    ''' </summary>
    Private RowCapa As Integer
    ''' <summary>
    ''' Legend group last touched, either by clicking a group or by selecting a layer, which stores
    ''' that layer's group. Every group action checks it with IsValidHandle first.
    ''' </summary>
    Private m_GroupHandle As Integer
    ''' <summary>
    ''' Value of the CampoID field of the shape last hit by a selection click. It is cleared to an
    ''' empty string when a click hits nothing, and AxMap1_DblClick reads it.
    ''' </summary>
    Private GisElem As String
    ''' <summary>
    ''' Carries the element code, the GIS id string and a window number. AxMap1_DblClick always
    ''' passes 2 as the window number.
    ''' </summary>
    Public Event EditarElemento(ByVal CodElem As Integer, ByVal gfCodSig As String, ByVal Ventana As Int32)

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Form control"

    Private Sub Masas_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Tells listeners the form is gone, after disposal rather than while it is closing.
        RaiseEvent CerrandoForm()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Binds the legend to the map control, so that adding layers through Legend1 also puts
        ' them on AxMap1.
        Legend1.Map = AxMap1.GetOcx()
        AxMap1.ZoomToMaxVisibleExtents()

        ' Selection is the starting mode, so clicks pick shapes until another tool is chosen.
        AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmSelection


    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' Any exception from zooming during a resize is swallowed, so resizing never fails,
        ' whatever state the map is in.
        Try
            AxMap1.ZoomToMaxVisibleExtents()
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "ToolBars"

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Dim Tool As String = e.Button.Tag
        ' Re-applying the layer's own fill and line colours to the whole layer gives shapes that
        ' were highlighted by a selection the layer colours back. This runs before any tool is
        ' used.
        AxMap1.set_ShapeLayerFillColor(m_Handle, RGB(AxMap1.get_ShapeLayerFillColor(m_Handle).R, AxMap1.get_ShapeLayerFillColor(m_Handle).G, AxMap1.get_ShapeLayerFillColor(m_Handle).B))
        AxMap1.set_ShapeLayerLineColor(m_Handle, RGB(AxMap1.get_ShapeLayerLineColor(m_Handle).R, AxMap1.get_ShapeLayerLineColor(m_Handle).G, AxMap1.get_ShapeLayerLineColor(m_Handle).B))
        Select Case Tool
            Case "Add"
                AddLayer()
                tbSelect.Pushed = False
                Legend1.Refresh()
                AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmNone

            Case "Remove"
                If MsgBox(My.Resources.msgEliminarCapa, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                    ' The layer is deleted from the store by its legend name. Its m_Capas row is
                    ' found through RowCapa, so both rely on CapaSeleccionada having run for the
                    ' selected layer.
                    Main.AqtData.BorrarCapa(Legend1.Map.LayerName(Legend1.SelectedLayer))
                    m_Capas.Rows(RowCapa).Delete()
                    ' AcceptChanges turns the Delete into a real removal, so the rows after it
                    ' move up one index.
                    m_Capas.AcceptChanges()
                    Legend1.Layers.Remove(Legend1.SelectedLayer)
                    Legend1.Refresh()
                    tbSelect.Pushed = False
                    AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmNone
                End If

            Case "Clear"
                ' Only the legend and map are cleared. Neither m_Capas nor the store is touched.
                Legend1.Layers.Clear()
                tbSelect.Pushed = False
                AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmNone

            Case "ZoomIn"
                AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmZoomIn
                tbSelect.Pushed = False

            Case "ZoomOut"
                AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmZoomOut
                tbSelect.Pushed = False

            Case "Pan"
                AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmPan
                tbSelect.Pushed = False

            Case "FullExtents"
                AxMap1.ZoomToMaxExtents()
                tbSelect.Pushed = False
                AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmNone

            Case "select"
                AxMap1.CursorMode = MapWinGIS.tkCursorMode.cmSelection
            Case "fillcolor"
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim sf As MapWinGIS.Shapefile
                    sf = AxMap1.GetObject(m_Handle)
                    ' The chosen colour becomes the fill of polygon layers and the line colour of
                    ' polyline layers. Other layer types get no visible change, but the colour is
                    ' still saved below.
                    Select Case sf.ShapefileType
                        Case MapWinGIS.ShpfileType.SHP_POLYGON, _
                             MapWinGIS.ShpfileType.SHP_POLYGONM, _
                             MapWinGIS.ShpfileType.SHP_POLYGONZ
                            AxMap1.set_ShapeLayerFillColor(m_Handle, RGB(ColorDialog1.Color.R, ColorDialog1.Color.G, ColorDialog1.Color.B))
                        Case MapWinGIS.ShpfileType.SHP_POLYLINE, _
                             MapWinGIS.ShpfileType.SHP_POLYLINEM, _
                             MapWinGIS.ShpfileType.SHP_POLYLINEZ
                            AxMap1.set_ShapeLayerLineColor(m_Handle, RGB(ColorDialog1.Color.R, ColorDialog1.Color.G, ColorDialog1.Color.B))
                    End Select

                    ' The colour is stored as an ARGB integer, not in RGB() order. For example,
                    ' orange (255,128,0) is stored as ToArgb = -32768, while RGB gives 33023.
                    ' CapaSeleccionada converts it back with Color.FromArgb. Any colour from the
                    ' dialog is opaque, so it is never stored as 0.
                    m_Capas(RowCapa).Color = ColorDialog1.Color.ToArgb
                    Main.AqtData.UpdateGisCapas(m_Capas)
                End If

        End Select

    End Sub

    Private Sub ToolBar2_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar2.ButtonClick
        Dim Tool As String = e.Button.Tag

        Dim Pos As Integer
        ' Clears any shape highlight on the current layer, as in ToolBar1.
        AxMap1.set_ShapeLayerFillColor(m_Handle, RGB(AxMap1.get_ShapeLayerFillColor(m_Handle).R, AxMap1.get_ShapeLayerFillColor(m_Handle).G, AxMap1.get_ShapeLayerFillColor(m_Handle).B))
        AxMap1.set_ShapeLayerLineColor(m_Handle, RGB(AxMap1.get_ShapeLayerLineColor(m_Handle).R, AxMap1.get_ShapeLayerLineColor(m_Handle).G, AxMap1.get_ShapeLayerLineColor(m_Handle).B))
        Select Case Tool

            Case "MoveGroupDown"
                If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
                    Pos = Legend1.Groups.PositionOf(m_GroupHandle)
                    ' The group is moved one position, to Pos - 1 for this button and to Pos + 1
                    ' for the next. Both act on the group held in m_GroupHandle.
                    Legend1.Groups.MoveGroup(m_GroupHandle, Pos - 1)
                End If

            Case "MoveGroupUp"
                If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
                    Pos = Legend1.Groups.PositionOf(m_GroupHandle)
                    Legend1.Groups.MoveGroup(m_GroupHandle, Pos + 1)
                End If

            Case "SetGroupIcon"
                Dim openDialog As New OpenFileDialog()
                openDialog.Filter = "Icon (*.ico)|*.ico"
                If openDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
                        Legend1.Groups.ItemByHandle(m_GroupHandle).Icon = New System.Drawing.Icon(openDialog.FileName)
                    End If
                End If

            Case "SetLayerIcon"
                Dim openDialog As New OpenFileDialog()
                openDialog.Filter = "Icon (*.ico)|*.ico"
                If openDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    ' Sets the icon on the currently selected legend layer, not on m_GroupHandle.
                    Legend1.Layers.ItemByHandle(Legend1.SelectedLayer).Icon = New System.Drawing.Icon(openDialog.FileName)
                    Legend1.Refresh()
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Copies a chosen shapefile into the scenario folder and loads it through CargarCapa. It
    ''' always resets the status text and progress bar afterwards, even when the dialog is
    ''' cancelled.
    ''' </summary>
    Private Sub AddLayer()
        Dim Nombre As String
        Dim openDialog As New OpenFileDialog()
        Dim ext As String = ""
        openDialog.Filter = "Shapefile (*.shp)|*.shp"
        openDialog.CheckFileExists = True
        If openDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim Nombre2 As String = ""
            Try
                Nombre2 = Path.GetFileName(openDialog.FileName)
                ext = Path.GetExtension(Nombre2)
                ' Each copy overwrites files with the same name. The destination is
                ' praPathBaseDatos followed by praPathEscenario, and the sidecar files take the
                ' base name of the chosen .shp.
                File.Copy(openDialog.FileName, Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario & Nombre2, True)
                File.Copy(openDialog.FileName.Replace(ext, ".shx"), Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario & Nombre2.Replace(ext, ".shx"), True)
                File.Copy(openDialog.FileName.Replace(ext, ".dbf"), Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario & Nombre2.Replace(ext, ".dbf"), True)
                ' The copies run in order (.shp, .shx, .dbf, .prj, .sbn, .sbx). The first
                ' exception skips the remaining copies without any message, so a source with no
                ' .prj ends up without .sbn and .sbx in the folder.
                File.Copy(openDialog.FileName.Replace(ext, ".prj"), Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario & Nombre2.Replace(ext, ".prj"), True)
                File.Copy(openDialog.FileName.Replace(ext, ".sbn"), Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario & Nombre2.Replace(ext, ".sbn"), True)
                File.Copy(openDialog.FileName.Replace(ext, ".sbx"), Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario & Nombre2.Replace(ext, ".sbx"), True)
            Catch ex As Exception

            End Try
            ' Only the bare file name is passed on. CargarCapa resolves it against the scenario
            ' folder by changing the current directory.
            Nombre = Nombre2.Replace(ext, ".shp")
            Select Case ext
                Case ".shp"
                    CargarCapa(Nombre)
                Case Else
                    MsgBox("Tipo de archivo no valido", MsgBoxStyle.Critical)
            End Select
        End If
        StatusBar1.Panels(0).Text = ""
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False
    End Sub

#End Region

#Region "Legend"


    ''' <summary>
    ''' After any legend move, the stored order is rewritten for every layer, using its legend index
    ''' (0 upward) as the new order and its map name as the key.
    ''' </summary>
    Private Sub Legend1_LayerOrGroupPositionChanged(ByVal Handle As Integer) Handles Legend1.LayerPositionChanged, Legend1.GroupPositionChanged
        For i As Integer = 0 To Legend1.Layers.Count - 1
            Main.AqtData.UpdateOrden(i, Legend1.Map.LayerName(Legend1.Layers(i).Handle))
        Next
    End Sub

    Private Sub Legend1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Legend1.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            ' Group-only menu items are enabled only while m_GroupHandle names a group that still
            ' exists.
            If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
                menuRemoveGroup.Enabled = True
                menuExpandGroup.Enabled = True
                menuCollapseGroup.Enabled = True
            Else
                menuRemoveGroup.Enabled = False
                menuExpandGroup.Enabled = False
                menuCollapseGroup.Enabled = False
            End If

            ContextMenu1.Show(Legend1, New System.Drawing.Point(e.X, e.Y))
        End If
    End Sub

    Private Sub menuAddGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuAddGroup.Click
        Legend1.Groups.Add("Nuevo Grupo")
    End Sub

    Private Sub menuRemoveGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuRemoveGroup.Click
        If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
            Legend1.Groups.Remove(m_GroupHandle)
        End If
    End Sub

    Private Sub menuExpandGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuExpandGroup.Click
        If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
            Legend1.Groups.ItemByHandle(m_GroupHandle).Expanded = True
        End If
    End Sub


    Private Sub menuExpandAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuExpandAll.Click
        Legend1.Groups.ExpandAll()
    End Sub

    Private Sub menuCollapseGroups_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuCollapseGroup.Click
        If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
            Legend1.Groups.ItemByHandle(m_GroupHandle).Expanded = False
        End If
    End Sub

    Private Sub menuCollapseAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuCollapseAll.Click
        Legend1.Groups.CollapseAll()
    End Sub

    Private Sub legend1_GroupMouseDown(ByVal Handle As Integer, ByVal button As System.Windows.Forms.MouseButtons) Handles Legend1.GroupMouseDown
        m_GroupHandle = Handle
    End Sub

    Private Sub legend1_LayerSelected(ByVal Handle As Integer) Handles Legend1.LayerSelected
        ' Selecting a layer makes its group the target of the group menu and buttons.
        m_GroupHandle = Legend1.Layers.GroupOf(Handle)
    End Sub

    Private Sub menuRenameGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuRenameGroup.Click
        If Legend1.Groups.IsValidHandle(m_GroupHandle) Then
            Dim dlg As New InputForm()
            Dim Name As String
            ' The old text is captured before the rename, so UpdateGisGrupos can find the stored
            ' group by its former name.
            Dim oGroup As String = Legend1.Groups.ItemByHandle(m_GroupHandle).Text
            dlg.Name = oGroup
            dlg.Name = Str(m_GroupHandle)
            Name = ""
            If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' Name starts empty and is read after InputName, so the new text comes through
                ' that call.
                dlg.InputName(Name)
                Legend1.Groups.ItemByHandle(m_GroupHandle).Text = Name
                Main.AqtData.UpdateGisGrupos(Name, oGroup)
            End If
        End If
    End Sub

    Private Sub menuRenameLayer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuRenameLayer.Click
        Dim dlg As New InputForm()
        Dim Name As String
        ' The old layer name is read before set_LayerName below, because the matching m_Capas rows
        ' are found by that old name.
        Dim oLayer As String = AxMap1.LayerName(Legend1.SelectedLayer)
        dlg.Name = oLayer

        Name = ""
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            dlg.InputName(Name)
            For Each fila As AQTDataSet.GisCapasRow In m_Capas
                ' Every row carrying the old name is renamed. The whole table is then written back
                ' in one call.
                If fila.Capa = oLayer Then fila.Capa = Name
            Next
            Main.AqtData.UpdateGisCapas(m_Capas)

            AxMap1.set_LayerName(Legend1.SelectedLayer, Name)
            Legend1.Refresh()
        End If
    End Sub

#End Region

#Region "Map"

#Region "ICallback"

    ''' <summary>
    ''' MapWinGIS reports errors here for objects that were given this form as their callback, such
    ''' as the shapefile opened in CargarCapa.
    ''' </summary>
    Public Sub [Error](ByVal KeyOfSender As String, ByVal ErrorMsg As String) Implements MapWinGIS.ICallback.Error
        MsgBox(ErrorMsg)
    End Sub

    ''' <summary>
    ''' Shows loading progress. AddLayer hides the bar and clears the text once loading is done.
    ''' </summary>
    Public Sub Progress(ByVal KeyOfSender As String, ByVal Percent As Integer, ByVal Message As String) Implements MapWinGIS.ICallback.Progress
        ProgressBar1.Visible = True
        ProgressBar1.Value = Percent
        StatusBar1.Panels(0).Text = Message
    End Sub

#End Region

    ''' <summary>
    ''' Opens a shapefile from the scenario folder, puts it in a legend group and names it, then
    ''' selects it. With Grupo given, it uses Etiqueta and that group. With Grupo empty, it shows
    ''' the Capa dialog and takes the group and name from it. A shapefile with no attribute fields
    ''' is rejected before anything is added.
    ''' </summary>
    Public Sub CargarCapa(ByVal Nombre As String, Optional ByVal Etiqueta As String = "", Optional ByVal Grupo As String = "")
        Dim iLayerHandle As Integer
        ' Unused default colour components; layer colours come from CapaSeleccionada.
        Dim intR As Integer = 122
        Dim intG As Integer = 255
        Dim intB As Integer = 109
        Dim m_shapefile As New MapWinGIS.Shapefile
        Dim i As Integer

        ' The previous working directory is kept in general.CurrentDirectory before it is switched
        ' to the scenario folder, so that a bare file name in Nombre opens from there.
        general.CurrentDirectory = FileIO.FileSystem.CurrentDirectory
        FileIO.FileSystem.CurrentDirectory = Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario
        m_shapefile.Open(Nombre, Me)

        ' The legend may not be bound yet when this runs before Form1_Load, for example when
        ' layers are loaded from outside the form.
        If Legend1.Map Is Nothing Then Legend1.Map = AxMap1.GetOcx()
        If m_shapefile.NumFields = 0 Then
            MsgBox(My.Resources.errShapefileSinCampos, MsgBoxStyle.Critical)
            Return
        End If

        If Grupo <> "" Then
            For i = 0 To Legend1.Groups.Count - 1
                If Legend1.Groups(i).Text = Grupo Then
                    iLayerHandle = Legend1.Layers.Add(m_shapefile, True, Legend1.Groups(i).Handle)
                    Exit For
                End If
            Next
            ' A For loop that finishes without Exit For leaves i equal to Count. So no group with
            ' that text exists, and one is created. With no groups at all, the loop does not run,
            ' i = 0 = Count, and a new group is created.
            If i = Legend1.Groups.Count Then
                i = Legend1.Groups.Add(Grupo)
                ' Add returns the new group's handle, not its position.
                iLayerHandle = Legend1.Layers.Add(m_shapefile, True, i)
            End If
            Legend1.Map.LayerName(iLayerHandle) = Etiqueta

        Else
            Dim iRetFields As Integer
            Dim asNomCampos() As String
            Dim iField As Integer

            Try
                iRetFields = m_shapefile.NumFields
                ' Field names are gathered in field order and given to the dialog, so the user can
                ' pick which field is the ID and which is the label.
                ReDim asNomCampos(iRetFields - 1)
                For iField = 0 To iRetFields - 1
                    asNomCampos(iField) = m_shapefile.Field(iField).Name
                Next iField
                Capa.Shapefile = Nombre
                Capa.Grupo = "Masas de agua"
                ' LoadDBF may ask the user to rename duplicate field names in the shapefile. If
                ' the user refuses, it returns Nothing, and the dialog receives Nothing as its
                ' data.
                Capa.DatosDBF = LoadDBF(m_shapefile)
                Capa.CamposDBF = asNomCampos
                Capa.GisCapas = m_Capas
            Catch ex As Exception

            End Try
            ' If the dialog is cancelled, no layer is added and iLayerHandle stays 0, which is
            ' then passed to CapaSeleccionada.
            If Capa.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                For i = 0 To Legend1.Groups.Count - 1
                    If Legend1.Groups(i).Text = Capa.GisCapa.Grupo Then
                        iLayerHandle = Legend1.Layers.Add(m_shapefile, True, Legend1.Groups(i).Handle)
                        Exit For
                    End If
                Next
                If i = Legend1.Groups.Count Then
                    i = Legend1.Groups.Add(Capa.GisCapa.Grupo)
                    iLayerHandle = Legend1.Layers.Add(m_shapefile, True, i)
                End If
                Legend1.Map.LayerName(iLayerHandle) = Capa.CapaTextBox.Text

                Try
                    ' The ID/label table for a layer is built only once, under its layer name. It
                    ' is built here, after Layers.Add, because LoadTable finds the shapefile
                    ' through the legend. Any exception here is ignored.
                    If Main.AqtData.htDBFCapas(Capa.CapaTextBox.Text) Is Nothing Then
                        Main.AqtData.htDBFCapas.Add(Capa.CapaTextBox.Text, LoadTable(Capa.GisCapa))
                    End If
                Catch ex As Exception

                End Try

                ' The dialog's edited layer table replaces the form's own table.
                m_Capas = Capa.GisCapas


            End If

        End If

        ' Applies the stored colour and sets m_Handle and RowCapa for the layer just added.
        CapaSeleccionada(iLayerHandle)
    End Sub


    ''' <summary>
    ''' Layer configuration rows, with columns such as Capa, Color, CodTipoMasa, CampoID and
    ''' CampoEtiqueta. It must be assigned before the toolbar, click and double-click handlers run,
    ''' because those index it without a null check.
    ''' </summary>
    Private m_Capas As AQTDataSet.GisCapasDataTable
    Public Property Capas() As AQTDataSet.GisCapasDataTable
        Get
            Return m_Capas
        End Get
        Set(ByVal value As AQTDataSet.GisCapasDataTable)
            m_Capas = value
        End Set
    End Property


    Private Sub AxMap1_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxMap1.DblClick
        ToolTip1.RemoveAll()

        ' Layers whose CodTipoMasa is 0 are not linked to elements, so a double-click on them does
        ' nothing.
        If m_Capas.Rows(RowCapa).Item("CodTipoMasa") = 0 Then Return
        Dim elems As AQTDataSet.GistoSimGesDataTable
        ' Looks up elements by the shape ID stored in GisElem by the last selection click,
        ' together with the layer name. Only the first match is opened.
        elems = Main.AqtData.DameCodElemDesdeGis(GisElem, m_Capas.Rows(RowCapa)("Capa"))
        If elems.Rows.Count < 1 Then Return
        RaiseEvent EditarElemento(CInt(elems.Rows(0).Item("CodElem")), CStr(elems.Rows(0).Item("id")), 2)
    End Sub

    ''' <summary>
    ''' In selection mode, finds the shapes of the current layer under the click, highlights them,
    ''' and for element layers shows the label field as a balloon tip and stores the ID field in
    ''' GisElem. Any runtime error jumps to ErrHandler and ends the handler without a message.
    ''' </summary>
    Private Sub AxMap1_MouseUpEvent(ByVal sender As Object, ByVal e As AxMapWinGIS._DMapEvents_MouseUpEvent) Handles AxMap1.MouseUpEvent
        Dim varShapes As New Object
        Dim lIndex As Long
        Dim lHandle As Long
        Dim bRet As Boolean
        Dim ShapeFile As MapWinGIS.Shapefile

        On Error GoTo ErrHandler
        lHandle = m_Handle
        If AxMap1.CursorMode <> MapWinGIS.tkCursorMode.cmSelection Then Exit Sub

        If AxMap1.NumLayers > 0 Then
            ShapeFile = AxMap1.GetObject(lHandle)
            Dim dCol2 As Double, dRow2 As Double
            Dim dCol As Double, dRow As Double
            Dim ext As New MapWinGIS.Extents
            Dim nShapes As Integer

            ' First, get the shape under the mouse click.
            AxMap1.PixelToProj(e.x, e.y, dCol, dRow)
            ' The click becomes a zero-size box at the clicked point in map coordinates.
            ext.SetBounds(dCol, dRow, 0, dCol, dRow, 0)
            ' Shapefile types 3, 13 and 23 are the polyline types (plain, Z and M). A line cannot
            ' be hit exactly, so it gets a tolerance. Polygons and other types use tolerance 0,
            ' which counts a hit only when the point touches the shape.
            If ShapeFile.ShapefileType = 3 Or ShapeFile.ShapefileType = 23 Or ShapeFile.ShapefileType = 13 Then
                AxMap1.PixelToProj(e.x + 5, e.y + 5, dCol2, dRow2)
                ' The tolerance is the map distance of a 5-pixel diagonal step. For example, at 10
                ' map units per pixel the offset is (50,50), giving sqrt(5000) ≈ 70.7 map units.
                ' The squares make the sign of the y offset irrelevant.
                Dim dToleranceDistance As Double = Math.Sqrt(((dCol2 - dCol) ^ 2) + ((dRow2 - dRow) ^ 2))
                bRet = ShapeFile.SelectShapes(ext, dToleranceDistance, MapWinGIS.SelectMode.INTERSECTION, varShapes)
            Else
                bRet = ShapeFile.SelectShapes(ext, 0, MapWinGIS.SelectMode.INTERSECTION, varShapes)
            End If
            If bRet = True Then
                AxMap1.set_ShapeLayerFillColor(lHandle, RGB(AxMap1.get_ShapeLayerFillColor(lHandle).R, AxMap1.get_ShapeLayerFillColor(lHandle).G, AxMap1.get_ShapeLayerFillColor(lHandle).B))
                AxMap1.set_ShapeLayerLineColor(lHandle, RGB(AxMap1.get_ShapeLayerLineColor(lHandle).R, AxMap1.get_ShapeLayerLineColor(lHandle).G, AxMap1.get_ShapeLayerLineColor(lHandle).B))
                ' When several shapes are hit, each is highlighted, but the tooltip and GisElem
                ' are overwritten each time, so the last shape in varShapes wins.
                For lIndex = 0 To UBound(varShapes)
                    Dim i As Integer, nFields As Integer
                    AxMap1.set_ShapeFillColor(lHandle, varShapes(lIndex), RGB(Color.Yellow.R, Color.Yellow.G, Color.Yellow.B))
                    AxMap1.set_ShapeLineColor(lHandle, varShapes(lIndex), RGB(Color.Red.R, Color.Red.G, Color.Red.B))

                    If m_Capas.Rows(RowCapa).Item("CodTipoMasa") <> 0 Then
                        ToolTip1.ShowAlways = True
                        ToolTip1.IsBalloon = True
                        nFields = ShapeFile.NumFields

                        ' Finds the field named in CampoEtiqueta, ignoring case. If no field
                        ' matches, i ends at nFields and neither the tooltip nor GisElem is set.
                        For i = 0 To nFields - 1
                            If UCase(ShapeFile.Field(i).Name) = UCase(m_Capas.Rows(RowCapa).Item("CampoEtiqueta")) Then
                                Exit For
                            End If
                        Next
                        If i <> nFields Then
                            ToolTip1.SetToolTip(AxMap1, ShapeFile.CellValue(i, varShapes(lIndex)))

                            ' The loop variable i is reused, so the label field's index is no
                            ' longer needed after SetToolTip.
                            For i = 0 To nFields - 1
                                If UCase(ShapeFile.Field(i).Name) = UCase(m_Capas.Rows(RowCapa).Item("CampoID")) Then
                                    GisElem = ShapeFile.CellValue(i, varShapes(lIndex))
                                    Exit For
                                End If
                            Next
                        End If
                    End If

                Next
            Else

                ' A click that hits nothing clears the highlight and the tooltip and forgets the
                ' last element, so a later double-click finds nothing.
                AxMap1.set_ShapeLayerFillColor(lHandle, RGB(AxMap1.get_ShapeLayerFillColor(lHandle).R, AxMap1.get_ShapeLayerFillColor(lHandle).G, AxMap1.get_ShapeLayerFillColor(lHandle).B))
                AxMap1.set_ShapeLayerLineColor(lHandle, RGB(AxMap1.get_ShapeLayerLineColor(lHandle).R, AxMap1.get_ShapeLayerLineColor(lHandle).G, AxMap1.get_ShapeLayerLineColor(lHandle).B))
                ToolTip1.RemoveAll()
                GisElem = ""
            End If
        End If
ErrHandler:
    End Sub


    ''' <summary>
    ''' Runs for legend selection and at the end of CargarCapa. It makes Handle the current layer,
    ''' finds its m_Capas row by exact layer name, and colours the layer from that row.
    ''' </summary>
    Private Sub CapaSeleccionada(ByVal Handle As Integer) Handles Legend1.LayerSelected

        m_Handle = Handle

        If Not m_Capas Is Nothing Then

            For i As Integer = 0 To m_Capas.Rows.Count - 1
                If m_Capas.Rows(i).Item("Capa") = Legend1.Map.LayerName(m_Handle) Then
                    RowCapa = i
                    Exit For
                End If
            Next

            If m_Capas.Rows.Count = 0 Then Return
            ' A null colour is written back as 0 in the row itself, so later code can read Color
            ' without checking for null.
            If m_Capas(RowCapa).IsColorNull Then m_Capas(RowCapa).Color = 0
            ' A colour of 0 means none was chosen, so the layer gets a pale fill with black lines.
            ' A stored ARGB value is otherwise used for both fill and line.
            If m_Capas(RowCapa).Color = 0 Then
                AxMap1.set_ShapeLayerFillColor(m_Handle, RGB(238, 240, 189))
                AxMap1.set_ShapeLayerLineColor(m_Handle, RGB(0, 0, 0))
            Else
                Dim colorCapa As Color

                colorCapa = Color.FromArgb(m_Capas(RowCapa).Color)
                AxMap1.set_ShapeLayerFillColor(m_Handle, RGB(colorCapa.R, colorCapa.G, colorCapa.B))
                AxMap1.set_ShapeLayerLineColor(m_Handle, RGB(colorCapa.R, colorCapa.G, colorCapa.B))

            End If


        End If


    End Sub

    ''' <summary>
    ''' Builds a small table for the layer named in capa("Capa"): ShapeID (the shape index) plus
    ''' CampoID and CampoEtiqueta as strings, read from the fields those columns name. It returns
    ''' Nothing if the layer is not in the legend or the user refuses to rename a duplicate field.
    ''' </summary>
    Public Function LoadTable(ByVal capa As DataRow) As DataTable

        Dim nCampos As Hashtable = New Hashtable
        Dim pCampoID, pCampoEtiqueta As Integer
        Dim nIndex As Integer
        Dim pPrimaryKeys(0) As DataColumn
        Dim pColumn As DataColumn
        Dim nFieldCount As Integer
        Dim m_TVals() As Object
        Dim sf As MapWinGIS.Shapefile = Nothing
        Dim pTable As DataTable = New DataTable("DBF")

        For nIndex = 0 To Legend1.Layers.Count - 1
            ' Layers are matched to the row by name, ignoring case, using the legend's
            ' position-to-handle mapping.
            If UCase(Legend1.Map.LayerName(Legend1.Map.LayerHandle(nIndex))) = UCase(capa.Item("Capa")) Then
                sf = AxMap1.GetObject(Legend1.Map.LayerHandle(nIndex))
                Exit For
            End If
        Next
        If IsNothing(sf) Then Return Nothing

        Dim pFieldName As String
        Dim pNewName As String
        For nIndex = 0 To sf.NumFields - 1

            pFieldName = sf.Field(nIndex).Name
            ' The Hashtable keys are case-sensitive, so only exact duplicate names count. The user
            ' must accept the suggested name, because the same name cannot appear twice as a key
            ' in the set built here.
            If nCampos.ContainsKey(pFieldName) Then
                pNewName = FindSafeFieldName(sf, pFieldName)
                If MsgBox("The field name '" & pFieldName & "' already exits in the Attribute Table.  " & _
                          "This field must be renamed before displaying the table.  " & _
                          "Do you wish to rename this field to '" & pNewName & "'?", MsgBoxStyle.YesNo, "Name conflict detected") = MsgBoxResult.Yes Then
                    ' The rename is written into the shapefile's own attribute table, not just
                    ' into the DataTable.
                    sf.StartEditingTable()
                    sf.Field(nIndex).Name = pNewName
                    sf.StopEditingTable()
                    pFieldName = pNewName
                Else
                    Return Nothing
                End If
            End If
            nCampos.Add(pFieldName, pFieldName)

        Next nIndex


        pTable = New DataTable("DBF")

        '
        ' Add the ShapeID column
        '
        pColumn = New DataColumn("ShapeID", System.Type.GetType("System.Int32"))
        ' ShapeID is unique and is the primary key, so LoadDataRow below adds one row for each
        ' shape index.
        pColumn.AutoIncrement = True
        pColumn.Unique = True
        pTable.Columns.Add(pColumn)
        pPrimaryKeys = pTable.PrimaryKey
        ReDim pPrimaryKeys(0)
        pPrimaryKeys(0) = pColumn
        pTable.PrimaryKey = pPrimaryKeys

        '
        ' Add each column in the ShapeFile
        '
        nFieldCount = sf.NumFields
        For nIndex = 0 To nFieldCount - 1
            Dim pColType As Type = Nothing

            Select Case sf.Field(nIndex).Type
                Case MapWinGIS.FieldType.DOUBLE_FIELD
                    pColType = System.Type.GetType("System.Double")
                Case MapWinGIS.FieldType.INTEGER_FIELD
                    pColType = System.Type.GetType("System.Int32")
                Case MapWinGIS.FieldType.STRING_FIELD
                    pColType = System.Type.GetType("System.String")
            End Select

            Dim val1 As String = UCase(sf.Field(nIndex).Name)
            Select Case val1
                ' Only the fields named by CampoID and CampoEtiqueta become columns, compared
                ' without case. For example, with fields NAME, CODE and CampoID = CODE,
                ' CampoEtiqueta = NAME, the columns are ShapeID 0, CampoEtiqueta 1 and CampoID 2.
                Case UCase(capa.Item("CampoID"))
                    pCampoID = nIndex
                    pTable.Columns.Add("CampoID", System.Type.GetType("System.String"))
                Case UCase(capa.Item("CampoEtiqueta"))
                    pCampoEtiqueta = nIndex
                    pTable.Columns.Add("CampoEtiqueta", System.Type.GetType("System.String"))
            End Select

        Next

        pTable.AcceptChanges()

        nFieldCount = 2
        ' An upper bound of 2 gives three slots, one for the ShapeID column and one for each added
        ' column at its ordinal, as the two were added in the shapefile's field order.
        ReDim m_TVals(nFieldCount)


        pTable.BeginLoadData()
        For nIndex = 0 To sf.NumShapes - 1
            m_TVals(0) = nIndex
            ' Values are converted to strings to match the column types, whatever the type of the
            ' field.
            m_TVals(pTable.Columns("CampoID").Ordinal) = sf.CellValue(pCampoID, nIndex).ToString()
            m_TVals(pTable.Columns("CampoEtiqueta").Ordinal) = sf.CellValue(pCampoEtiqueta, nIndex).ToString()


            ' Passing True accepts each row as loaded, so the table starts with no pending
            ' changes.
            pTable.LoadDataRow(m_TVals, True)
        Next
        pTable.EndLoadData()
        Return pTable

    End Function

    ''' <summary>
    ''' Copies a shapefile's whole attribute table into a DataTable. Column 0 is ShapeID (the shape
    ''' index), followed by one column for each field in field order, typed Double, Int32 or String.
    ''' Duplicate field names are renamed in the shapefile only with the user's consent. Otherwise
    ''' Nothing is returned.
    ''' </summary>
    Public Function LoadDBF(ByVal shapefile As MapWinGIS.Shapefile) As DataTable
        Dim nCampos As Hashtable = New Hashtable
        Dim nIndex As Integer, nCount As Integer
        Dim aPrimary() As DataColumn
        Dim aColumn As DataColumn
        Dim nColumns As Integer
        Dim aValues() As Object
        Dim pDatatable As DataTable = New DataTable("DBF")

        If IsNothing(shapefile) Then Return Nothing
        Dim pFieldName As String
        Dim pNewName As String

        For nIndex = 0 To shapefile.NumFields - 1

            pFieldName = shapefile.Field(nIndex).Name
            If nCampos.ContainsKey(pFieldName) Then
                pNewName = FindSafeFieldName(shapefile, pFieldName)
                If MsgBox("The field name '" & pFieldName & "' already exits in the Attribute Table.  " & _
                          "This field must be renamed before displaying the table.  " & _
                          "Do you wish to rename this field to '" & pNewName & "'?", MsgBoxStyle.YesNo, "Name conflict detected") = MsgBoxResult.Yes Then
                    shapefile.StartEditingTable()
                    shapefile.Field(nIndex).Name = pNewName
                    shapefile.StopEditingTable()
                    pFieldName = pNewName
                Else
                    Return Nothing
                End If
            End If
            nCampos.Add(pFieldName, pFieldName)

        Next


        pDatatable = New DataTable("DBF")

        '
        ' Add the ShapeID column
        '
        aColumn = New DataColumn("ShapeID", System.Type.GetType("System.Int32"))
        aColumn.AutoIncrement = True
        aColumn.Unique = True
        pDatatable.Columns.Add(aColumn)
        aPrimary = pDatatable.PrimaryKey
        ReDim aPrimary(0)
        aPrimary(0) = aColumn
        pDatatable.PrimaryKey = aPrimary

        '
        ' Add each column in the ShapeFile
        '
        nColumns = shapefile.NumFields
        For nIndex = 0 To nColumns - 1
            Dim aColType As Type = Nothing

            Select Case shapefile.Field(nIndex).Type
                Case MapWinGIS.FieldType.DOUBLE_FIELD
                    aColType = System.Type.GetType("System.Double")
                Case MapWinGIS.FieldType.INTEGER_FIELD
                    aColType = System.Type.GetType("System.Int32")
                Case MapWinGIS.FieldType.STRING_FIELD
                    aColType = System.Type.GetType("System.String")
            End Select

            ' The column takes the field's current name, which is the renamed one if a rename was
            ' accepted above.
            pDatatable.Columns.Add(shapefile.Field(nIndex).Name, aColType)

        Next

        pDatatable.AcceptChanges()

        ' The upper bound nColumns gives nColumns + 1 slots: slot 0 for ShapeID and slot n + 1 for
        ' field n. For example, 3 fields fill slots 0 to 3.
        ReDim aValues(nColumns)

        pDatatable.BeginLoadData()
        For nIndex = 0 To shapefile.NumShapes - 1
            aValues(0) = nIndex
            For nCount = 0 To nColumns - 1
                aValues(nCount + 1) = shapefile.CellValue(nCount, nIndex)
            Next nCount

            pDatatable.LoadDataRow(aValues, True)
        Next
        pDatatable.EndLoadData()
        Return pDatatable

    End Function


    ''' <summary>
    ''' Returns OldName plus the first suffix _1, _2 and so on that is not already a field name. For
    ''' example, with fields AREA, AREA and AREA_1, the result is AREA_2. If every suffix up to
    ''' 65535 is taken, the loop ends at 65536 and that suffix is used.
    ''' </summary>
    Private Function FindSafeFieldName(ByVal sf As MapWinGIS.Shapefile, ByVal OldName As String) As String
        Dim nIndex As Integer, pCurrentName As String
        Dim nCount As Integer
        Dim nSafeIndex As Integer
        Dim NewColumnName As String
        Dim nCampos As Hashtable = New Hashtable

        '
        ' Build a list of the new names first to do the safe name check
        '
        For nIndex = 0 To sf.NumFields - 1
            pCurrentName = sf.Field(nIndex).Name
            If Not nCampos.ContainsKey(pCurrentName) Then
                nCampos.Add(pCurrentName, pCurrentName)
            End If
        Next nIndex

        '
        ' Find a safe name
        '
        For nSafeIndex = 1 To 65535
            If Not nCampos.ContainsKey(OldName & "_" & nSafeIndex) Then Exit For
        Next

        NewColumnName = OldName & "_" & nSafeIndex
        Return NewColumnName
    End Function

    ''' <summary>
    ''' Highlights the shapes listed in rows on the layer named Capa (the name is matched without
    ''' case), makes that layer current, and zooms to the first row's shape. The rows must carry a
    ''' ShapeID holding the shape index, as the tables from LoadDBF and LoadTable do, and rows must
    ''' not be empty.
    ''' </summary>
    Friend Sub SelecElems(ByVal Capa As String, ByVal rows As System.Array)
        ' The highlight is cleared on the previous current layer, before m_Handle is switched
        ' below.
        AxMap1.set_ShapeLayerFillColor(m_Handle, RGB(AxMap1.get_ShapeLayerFillColor(m_Handle).R, AxMap1.get_ShapeLayerFillColor(m_Handle).G, AxMap1.get_ShapeLayerFillColor(m_Handle).B))
        AxMap1.set_ShapeLayerLineColor(m_Handle, RGB(AxMap1.get_ShapeLayerLineColor(m_Handle).R, AxMap1.get_ShapeLayerLineColor(m_Handle).G, AxMap1.get_ShapeLayerLineColor(m_Handle).B))

        Dim lIndex As Integer
        Dim lHandle As Long
        Dim LayerFilled As Long
        For lIndex = 0 To Legend1.Layers.Count - 1
            If UCase(Legend1.Map.LayerName(Legend1.Map.LayerHandle(lIndex))) = UCase(Capa) Then
                LayerFilled = Legend1.Map.LayerHandle(lIndex)
                ' m_Handle is updated so that the next toolbar action or click clears this
                ' highlight. If no layer matches, LayerFilled stays 0.
                m_Handle = LayerFilled
                Exit For
            End If
        Next

        Dim row As DataRow
        For Each row In rows
            AxMap1.set_ShapeFillColor(CInt(LayerFilled), row.Item("ShapeID"), RGB(Color.Yellow.R, Color.Yellow.G, Color.Yellow.B))
        Next
        For Each row In rows
            AxMap1.set_ShapeLineColor(CInt(LayerFilled), row.Item("ShapeID"), RGB(Color.Red.R, Color.Red.G, Color.Red.B))
        Next

        AxMap1.ZoomToShape(CInt(LayerFilled), rows(0).item("ShapeID"))
    End Sub

    Public Sub LimpiarCapas()
        ' Layers and groups are removed from the last index down, so removing an item never shifts
        ' the items still to be visited.
        For i As Integer = Legend1.Layers.Count - 1 To 0 Step -1
            Legend1.Layers.Remove(Legend1.Layers(i).Handle)
        Next
        For i As Integer = Legend1.Groups.Count - 1 To 0 Step -1
            Legend1.Groups.Remove(Legend1.Groups(i).Handle)
        Next
    End Sub

#End Region

End Class
