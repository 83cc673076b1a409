#Region "Imports statements"

Imports System.Windows.Forms

#End Region

Partial Class Masas
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Masas))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Legend1 = New LegendControl.Legend
        Me.AxMap1 = New AxMapWinGIS.AxMap
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.tbAdd = New System.Windows.Forms.ToolBarButton
        Me.tbRemove = New System.Windows.Forms.ToolBarButton
        Me.tbSep2 = New System.Windows.Forms.ToolBarButton
        Me.tbZoomIn = New System.Windows.Forms.ToolBarButton
        Me.tbZoomOut = New System.Windows.Forms.ToolBarButton
        Me.tbFullExtents = New System.Windows.Forms.ToolBarButton
        Me.tbPan = New System.Windows.Forms.ToolBarButton
        Me.tbSep1 = New System.Windows.Forms.ToolBarButton
        Me.tbSelect = New System.Windows.Forms.ToolBarButton
        Me.tbColores = New System.Windows.Forms.ToolBarButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar2 = New System.Windows.Forms.ToolBar
        Me.tbMoveGroupDown = New System.Windows.Forms.ToolBarButton
        Me.tbMoveGroupUp = New System.Windows.Forms.ToolBarButton
        Me.tbSetGroupIcon = New System.Windows.Forms.ToolBarButton
        Me.tbSetLayerIcon = New System.Windows.Forms.ToolBarButton
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.pMessage = New System.Windows.Forms.StatusBarPanel
        Me.progressBar = New System.Windows.Forms.StatusBarPanel
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.menuAddGroup = New System.Windows.Forms.MenuItem
        Me.menuRemoveGroup = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.menuRenameGroup = New System.Windows.Forms.MenuItem
        Me.menuRenameLayer = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.menuExpandGroup = New System.Windows.Forms.MenuItem
        Me.menuCollapseGroup = New System.Windows.Forms.MenuItem
        Me.menuExpandAll = New System.Windows.Forms.MenuItem
        Me.menuCollapseAll = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.AxMap1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.progressBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.AccessibleDescription = Nothing
        Me.SplitContainer1.AccessibleName = Nothing
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.BackgroundImage = Nothing
        Me.SplitContainer1.Font = Nothing
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AccessibleDescription = Nothing
        Me.SplitContainer1.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.SplitContainer1.Panel1, "SplitContainer1.Panel1")
        Me.SplitContainer1.Panel1.BackgroundImage = Nothing
        Me.SplitContainer1.Panel1.Controls.Add(Me.Legend1)
        Me.SplitContainer1.Panel1.Font = Nothing
        Me.ToolTip1.SetToolTip(Me.SplitContainer1.Panel1, resources.GetString("SplitContainer1.Panel1.ToolTip"))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AccessibleDescription = Nothing
        Me.SplitContainer1.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.SplitContainer1.Panel2, "SplitContainer1.Panel2")
        Me.SplitContainer1.Panel2.BackgroundImage = Nothing
        Me.SplitContainer1.Panel2.Controls.Add(Me.AxMap1)
        Me.SplitContainer1.Panel2.Font = Nothing
        Me.ToolTip1.SetToolTip(Me.SplitContainer1.Panel2, resources.GetString("SplitContainer1.Panel2.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.SplitContainer1, resources.GetString("SplitContainer1.ToolTip"))
        '
        'Legend1
        '
        Me.Legend1.AccessibleDescription = Nothing
        Me.Legend1.AccessibleName = Nothing
        resources.ApplyResources(Me.Legend1, "Legend1")
        Me.Legend1.BackColor = System.Drawing.Color.White
        Me.Legend1.BackgroundImage = Nothing
        Me.Legend1.Font = Nothing
        Me.Legend1.Map = Nothing
        Me.Legend1.Name = "Legend1"
        Me.Legend1.SelectedColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Legend1.SelectedLayer = -1
        Me.ToolTip1.SetToolTip(Me.Legend1, resources.GetString("Legend1.ToolTip"))
        '
        'AxMap1
        '
        Me.AxMap1.AccessibleDescription = Nothing
        Me.AxMap1.AccessibleName = Nothing
        resources.ApplyResources(Me.AxMap1, "AxMap1")
        Me.AxMap1.Font = Nothing
        Me.AxMap1.Name = "AxMap1"
        Me.AxMap1.OcxState = CType(resources.GetObject("AxMap1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ToolTip1.SetToolTip(Me.AxMap1, resources.GetString("AxMap1.ToolTip"))
        '
        'ToolBar1
        '
        Me.ToolBar1.AccessibleDescription = Nothing
        Me.ToolBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.BackgroundImage = Nothing
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbAdd, Me.tbRemove, Me.tbSep2, Me.tbZoomIn, Me.tbZoomOut, Me.tbFullExtents, Me.tbPan, Me.tbSep1, Me.tbSelect, Me.tbColores})
        Me.ToolBar1.Font = Nothing
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolTip1.SetToolTip(Me.ToolBar1, resources.GetString("ToolBar1.ToolTip"))
        '
        'tbAdd
        '
        resources.ApplyResources(Me.tbAdd, "tbAdd")
        Me.tbAdd.Name = "tbAdd"
        Me.tbAdd.Tag = "Add"
        '
        'tbRemove
        '
        resources.ApplyResources(Me.tbRemove, "tbRemove")
        Me.tbRemove.Name = "tbRemove"
        Me.tbRemove.Tag = "Remove"
        '
        'tbSep2
        '
        resources.ApplyResources(Me.tbSep2, "tbSep2")
        Me.tbSep2.Name = "tbSep2"
        Me.tbSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbZoomIn
        '
        resources.ApplyResources(Me.tbZoomIn, "tbZoomIn")
        Me.tbZoomIn.Name = "tbZoomIn"
        Me.tbZoomIn.Tag = "ZoomIn"
        '
        'tbZoomOut
        '
        resources.ApplyResources(Me.tbZoomOut, "tbZoomOut")
        Me.tbZoomOut.Name = "tbZoomOut"
        Me.tbZoomOut.Tag = "ZoomOut"
        '
        'tbFullExtents
        '
        resources.ApplyResources(Me.tbFullExtents, "tbFullExtents")
        Me.tbFullExtents.Name = "tbFullExtents"
        Me.tbFullExtents.Tag = "FullExtents"
        '
        'tbPan
        '
        resources.ApplyResources(Me.tbPan, "tbPan")
        Me.tbPan.Name = "tbPan"
        Me.tbPan.Tag = "Pan"
        '
        'tbSep1
        '
        resources.ApplyResources(Me.tbSep1, "tbSep1")
        Me.tbSep1.Name = "tbSep1"
        Me.tbSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbSelect
        '
        resources.ApplyResources(Me.tbSelect, "tbSelect")
        Me.tbSelect.Name = "tbSelect"
        Me.tbSelect.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.tbSelect.Tag = "select"
        '
        'tbColores
        '
        resources.ApplyResources(Me.tbColores, "tbColores")
        Me.tbColores.Name = "tbColores"
        Me.tbColores.Tag = "fillcolor"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        Me.ImageList1.Images.SetKeyName(7, "")
        Me.ImageList1.Images.SetKeyName(8, "")
        Me.ImageList1.Images.SetKeyName(9, "")
        Me.ImageList1.Images.SetKeyName(10, "")
        Me.ImageList1.Images.SetKeyName(11, "")
        Me.ImageList1.Images.SetKeyName(12, "")
        '
        'ToolBar2
        '
        Me.ToolBar2.AccessibleDescription = Nothing
        Me.ToolBar2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolBar2, "ToolBar2")
        Me.ToolBar2.BackgroundImage = Nothing
        Me.ToolBar2.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbMoveGroupDown, Me.tbMoveGroupUp, Me.tbSetGroupIcon, Me.tbSetLayerIcon})
        Me.ToolBar2.Font = Nothing
        Me.ToolBar2.ImageList = Me.ImageList1
        Me.ToolBar2.Name = "ToolBar2"
        Me.ToolTip1.SetToolTip(Me.ToolBar2, resources.GetString("ToolBar2.ToolTip"))
        '
        'tbMoveGroupDown
        '
        resources.ApplyResources(Me.tbMoveGroupDown, "tbMoveGroupDown")
        Me.tbMoveGroupDown.Name = "tbMoveGroupDown"
        Me.tbMoveGroupDown.Tag = "MoveGroupDown"
        '
        'tbMoveGroupUp
        '
        resources.ApplyResources(Me.tbMoveGroupUp, "tbMoveGroupUp")
        Me.tbMoveGroupUp.Name = "tbMoveGroupUp"
        Me.tbMoveGroupUp.Tag = "MoveGroupUp"
        '
        'tbSetGroupIcon
        '
        resources.ApplyResources(Me.tbSetGroupIcon, "tbSetGroupIcon")
        Me.tbSetGroupIcon.Name = "tbSetGroupIcon"
        Me.tbSetGroupIcon.Tag = "SetGroupIcon"
        '
        'tbSetLayerIcon
        '
        resources.ApplyResources(Me.tbSetLayerIcon, "tbSetLayerIcon")
        Me.tbSetLayerIcon.Name = "tbSetLayerIcon"
        Me.tbSetLayerIcon.Tag = "SetLayerIcon"
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = Nothing
        Me.StatusBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusBar1, "StatusBar1")
        Me.StatusBar1.BackgroundImage = Nothing
        Me.StatusBar1.Font = Nothing
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.pMessage, Me.progressBar})
        Me.StatusBar1.ShowPanels = True
        Me.ToolTip1.SetToolTip(Me.StatusBar1, resources.GetString("StatusBar1.ToolTip"))
        '
        'pMessage
        '
        resources.ApplyResources(Me.pMessage, "pMessage")
        Me.pMessage.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.pMessage.Icon = Nothing
        '
        'progressBar
        '
        resources.ApplyResources(Me.progressBar, "progressBar")
        Me.progressBar.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.progressBar.Icon = Nothing
        '
        'ProgressBar1
        '
        Me.ProgressBar1.AccessibleDescription = Nothing
        Me.ProgressBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.Control
        Me.ProgressBar1.BackgroundImage = Nothing
        Me.ProgressBar1.Font = Nothing
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ToolTip1.SetToolTip(Me.ProgressBar1, resources.GetString("ProgressBar1.ToolTip"))
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuAddGroup, Me.menuRemoveGroup, Me.MenuItem3, Me.menuRenameGroup, Me.menuRenameLayer, Me.MenuItem6, Me.menuExpandGroup, Me.menuCollapseGroup, Me.menuExpandAll, Me.menuCollapseAll})
        resources.ApplyResources(Me.ContextMenu1, "ContextMenu1")
        '
        'menuAddGroup
        '
        resources.ApplyResources(Me.menuAddGroup, "menuAddGroup")
        Me.menuAddGroup.Index = 0
        '
        'menuRemoveGroup
        '
        resources.ApplyResources(Me.menuRemoveGroup, "menuRemoveGroup")
        Me.menuRemoveGroup.Index = 1
        '
        'MenuItem3
        '
        resources.ApplyResources(Me.MenuItem3, "MenuItem3")
        Me.MenuItem3.Index = 2
        '
        'menuRenameGroup
        '
        resources.ApplyResources(Me.menuRenameGroup, "menuRenameGroup")
        Me.menuRenameGroup.Index = 3
        '
        'menuRenameLayer
        '
        resources.ApplyResources(Me.menuRenameLayer, "menuRenameLayer")
        Me.menuRenameLayer.Index = 4
        '
        'MenuItem6
        '
        resources.ApplyResources(Me.MenuItem6, "MenuItem6")
        Me.MenuItem6.Index = 5
        '
        'menuExpandGroup
        '
        resources.ApplyResources(Me.menuExpandGroup, "menuExpandGroup")
        Me.menuExpandGroup.Index = 6
        '
        'menuCollapseGroup
        '
        resources.ApplyResources(Me.menuCollapseGroup, "menuCollapseGroup")
        Me.menuCollapseGroup.Index = 7
        '
        'menuExpandAll
        '
        resources.ApplyResources(Me.menuExpandAll, "menuExpandAll")
        Me.menuExpandAll.Index = 8
        '
        'menuCollapseAll
        '
        resources.ApplyResources(Me.menuCollapseAll, "menuCollapseAll")
        Me.menuCollapseAll.Index = 9
        '
        'OpenFileDialog1
        '
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'Masas
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ToolBar2)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Font = Nothing
        Me.Name = "Masas"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.AxMap1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.progressBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBar2 As System.Windows.Forms.ToolBar
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Private WithEvents pMessage As System.Windows.Forms.StatusBarPanel
    Private WithEvents tbAdd As System.Windows.Forms.ToolBarButton
    Private WithEvents tbRemove As System.Windows.Forms.ToolBarButton
    Private WithEvents tbZoomIn As System.Windows.Forms.ToolBarButton
    Private WithEvents tbZoomOut As System.Windows.Forms.ToolBarButton
    Private WithEvents tbFullExtents As System.Windows.Forms.ToolBarButton
    Private WithEvents tbPan As System.Windows.Forms.ToolBarButton
    Private WithEvents tbMoveGroupDown As System.Windows.Forms.ToolBarButton
    Private WithEvents tbMoveGroupUp As System.Windows.Forms.ToolBarButton
    Private WithEvents tbSetGroupIcon As System.Windows.Forms.ToolBarButton
    Private WithEvents tbSetLayerIcon As System.Windows.Forms.ToolBarButton
    Private WithEvents progressBar As System.Windows.Forms.StatusBarPanel
    Private WithEvents ImageList1 As System.Windows.Forms.ImageList
    Private WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Private WithEvents menuAddGroup As System.Windows.Forms.MenuItem
    Private WithEvents menuRemoveGroup As System.Windows.Forms.MenuItem
    Private WithEvents menuRenameGroup As System.Windows.Forms.MenuItem
    Private WithEvents menuRenameLayer As System.Windows.Forms.MenuItem
    Private WithEvents menuExpandGroup As System.Windows.Forms.MenuItem
    Private WithEvents menuCollapseGroup As System.Windows.Forms.MenuItem
    Private WithEvents menuExpandAll As System.Windows.Forms.MenuItem
    Private WithEvents menuCollapseAll As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tbSelect As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents tbColores As System.Windows.Forms.ToolBarButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents AxMap1 As AxMapWinGIS.AxMap
    Friend WithEvents Legend1 As LegendControl.Legend
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip


End Class
