Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEscenarios = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEliminarEscenario = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportarEsquemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MRU1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MRU2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MRU3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MRU4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MRU5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MRUSep = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNudoFinal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsiganarNudoFinal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDesasignarNudoFinal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReglasOperacion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBuscarElemento = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuVerResultadosSimGes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerEcoDeDatos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerDatosAportaciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerResumenDeResultados = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerResultadosAnuales = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerIncidenciasDeLaSimulación = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerResultadosGesCal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerCalidadDeAportaciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerResultadosParcialesDeConducciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerResultadosParcialesDeEmbalses = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerDatosParaCalibraciónDeConducciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerDatosParaCalibraciónDeEmbalses = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerIncidenciasDelModelo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerResultadosOptiGes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerEcoDeDatosOptiGes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVerResumenDeResultadosOptiGes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.VerRelacionesSecundariasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GisSimGesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenumerarElementosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiaTopologíaABDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HerramientasExternasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HerramientasSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ModelosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimGesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSimGesParametros = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuValidarDiseno = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSimGesCrearArchivosDeDatos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEjecutarSimges = New System.Windows.Forms.ToolStripMenuItem()
        Me.GescalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCalidadParametros = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuValidarDisenoGesCal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGesCalCrearArchivosDeDatos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEjecutarGesCal = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimRiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatosRestriccionesGeneralesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParámetrosModeloSimRiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuValidarDatosSimRisk = New System.Windows.Forms.ToolStripMenuItem()
        Me.EjecutarSimRiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptiGesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptiGesParametros = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuValidarDiseñoOptiGes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptiGesCrearArchivoDatos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEjecutarOptiGes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpcionesDelProyectoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdiomaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspañolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InglesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Escenario = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnFicha = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Save1 = New System.Windows.Forms.SaveFileDialog()
        Me.HerramientasDataSet1 = New AquaToolDMA.HerramientasDataSet()
        Me.LicenciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.HerramientasDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditarToolStripMenuItem, Me.mnuVer, Me.ToolsMenu, Me.ModelosToolStripMenuItem, Me.WindowsMenu, Me.HelpMenu})
        resources.ApplyResources(Me.MenuStrip, "MenuStrip")
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator10, Me.mnuEscenarios, Me.mnuEliminarEscenario, Me.ImportarEsquemaToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator5, Me.MRU1, Me.MRU2, Me.MRU3, Me.MRU4, Me.MRU5, Me.MRUSep, Me.ExitToolStripMenuItem})
        resources.ApplyResources(Me.FileMenu, "FileMenu")
        Me.FileMenu.Name = "FileMenu"
        '
        'NewToolStripMenuItem
        '
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        '
        'OpenToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'SaveToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        '
        'SaveAsToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'mnuEscenarios
        '
        Me.mnuEscenarios.Name = "mnuEscenarios"
        resources.ApplyResources(Me.mnuEscenarios, "mnuEscenarios")
        '
        'mnuEliminarEscenario
        '
        Me.mnuEliminarEscenario.Name = "mnuEliminarEscenario"
        resources.ApplyResources(Me.mnuEliminarEscenario, "mnuEliminarEscenario")
        '
        'ImportarEsquemaToolStripMenuItem
        '
        Me.ImportarEsquemaToolStripMenuItem.Name = "ImportarEsquemaToolStripMenuItem"
        resources.ApplyResources(Me.ImportarEsquemaToolStripMenuItem, "ImportarEsquemaToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'PrintToolStripMenuItem
        '
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        '
        'PrintPreviewToolStripMenuItem
        '
        resources.ApplyResources(Me.PrintPreviewToolStripMenuItem, "PrintPreviewToolStripMenuItem")
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        resources.ApplyResources(Me.PrintSetupToolStripMenuItem, "PrintSetupToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'MRU1
        '
        Me.MRU1.Name = "MRU1"
        resources.ApplyResources(Me.MRU1, "MRU1")
        '
        'MRU2
        '
        Me.MRU2.Name = "MRU2"
        resources.ApplyResources(Me.MRU2, "MRU2")
        '
        'MRU3
        '
        Me.MRU3.Name = "MRU3"
        resources.ApplyResources(Me.MRU3, "MRU3")
        '
        'MRU4
        '
        Me.MRU4.Name = "MRU4"
        resources.ApplyResources(Me.MRU4, "MRU4")
        '
        'MRU5
        '
        Me.MRU5.Name = "MRU5"
        resources.ApplyResources(Me.MRU5, "MRU5")
        '
        'MRUSep
        '
        Me.MRUSep.Name = "MRUSep"
        resources.ApplyResources(Me.MRUSep, "MRUSep")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'EditarToolStripMenuItem
        '
        Me.EditarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNudoFinal, Me.mnuReglasOperacion, Me.mnuBuscarElemento})
        Me.EditarToolStripMenuItem.Name = "EditarToolStripMenuItem"
        resources.ApplyResources(Me.EditarToolStripMenuItem, "EditarToolStripMenuItem")
        '
        'mnuNudoFinal
        '
        Me.mnuNudoFinal.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAsiganarNudoFinal, Me.mnuDesasignarNudoFinal})
        Me.mnuNudoFinal.Name = "mnuNudoFinal"
        resources.ApplyResources(Me.mnuNudoFinal, "mnuNudoFinal")
        '
        'mnuAsiganarNudoFinal
        '
        Me.mnuAsiganarNudoFinal.Name = "mnuAsiganarNudoFinal"
        resources.ApplyResources(Me.mnuAsiganarNudoFinal, "mnuAsiganarNudoFinal")
        '
        'mnuDesasignarNudoFinal
        '
        Me.mnuDesasignarNudoFinal.Name = "mnuDesasignarNudoFinal"
        resources.ApplyResources(Me.mnuDesasignarNudoFinal, "mnuDesasignarNudoFinal")
        '
        'mnuReglasOperacion
        '
        Me.mnuReglasOperacion.Name = "mnuReglasOperacion"
        resources.ApplyResources(Me.mnuReglasOperacion, "mnuReglasOperacion")
        '
        'mnuBuscarElemento
        '
        Me.mnuBuscarElemento.Name = "mnuBuscarElemento"
        resources.ApplyResources(Me.mnuBuscarElemento, "mnuBuscarElemento")
        '
        'mnuVer
        '
        Me.mnuVer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator6, Me.mnuVerResultadosSimGes, Me.mnuVerResultadosGesCal, Me.mnuVerResultadosOptiGes, Me.ToolStripSeparator8, Me.VerRelacionesSecundariasToolStripMenuItem})
        Me.mnuVer.Name = "mnuVer"
        resources.ApplyResources(Me.mnuVer, "mnuVer")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'mnuVerResultadosSimGes
        '
        Me.mnuVerResultadosSimGes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVerEcoDeDatos, Me.mnuVerDatosAportaciones, Me.mnuVerResumenDeResultados, Me.mnuVerResultadosAnuales, Me.mnuVerIncidenciasDeLaSimulación})
        Me.mnuVerResultadosSimGes.Name = "mnuVerResultadosSimGes"
        resources.ApplyResources(Me.mnuVerResultadosSimGes, "mnuVerResultadosSimGes")
        '
        'mnuVerEcoDeDatos
        '
        Me.mnuVerEcoDeDatos.Name = "mnuVerEcoDeDatos"
        resources.ApplyResources(Me.mnuVerEcoDeDatos, "mnuVerEcoDeDatos")
        '
        'mnuVerDatosAportaciones
        '
        Me.mnuVerDatosAportaciones.Name = "mnuVerDatosAportaciones"
        resources.ApplyResources(Me.mnuVerDatosAportaciones, "mnuVerDatosAportaciones")
        '
        'mnuVerResumenDeResultados
        '
        Me.mnuVerResumenDeResultados.Name = "mnuVerResumenDeResultados"
        resources.ApplyResources(Me.mnuVerResumenDeResultados, "mnuVerResumenDeResultados")
        '
        'mnuVerResultadosAnuales
        '
        Me.mnuVerResultadosAnuales.Name = "mnuVerResultadosAnuales"
        resources.ApplyResources(Me.mnuVerResultadosAnuales, "mnuVerResultadosAnuales")
        '
        'mnuVerIncidenciasDeLaSimulación
        '
        Me.mnuVerIncidenciasDeLaSimulación.Name = "mnuVerIncidenciasDeLaSimulación"
        resources.ApplyResources(Me.mnuVerIncidenciasDeLaSimulación, "mnuVerIncidenciasDeLaSimulación")
        '
        'mnuVerResultadosGesCal
        '
        Me.mnuVerResultadosGesCal.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVerCalidadDeAportaciones, Me.mnuVerResultadosParcialesDeConducciones, Me.mnuVerResultadosParcialesDeEmbalses, Me.mnuVerDatosParaCalibraciónDeConducciones, Me.mnuVerDatosParaCalibraciónDeEmbalses, Me.mnuVerIncidenciasDelModelo})
        Me.mnuVerResultadosGesCal.Name = "mnuVerResultadosGesCal"
        resources.ApplyResources(Me.mnuVerResultadosGesCal, "mnuVerResultadosGesCal")
        '
        'mnuVerCalidadDeAportaciones
        '
        Me.mnuVerCalidadDeAportaciones.Name = "mnuVerCalidadDeAportaciones"
        resources.ApplyResources(Me.mnuVerCalidadDeAportaciones, "mnuVerCalidadDeAportaciones")
        '
        'mnuVerResultadosParcialesDeConducciones
        '
        Me.mnuVerResultadosParcialesDeConducciones.Name = "mnuVerResultadosParcialesDeConducciones"
        resources.ApplyResources(Me.mnuVerResultadosParcialesDeConducciones, "mnuVerResultadosParcialesDeConducciones")
        '
        'mnuVerResultadosParcialesDeEmbalses
        '
        Me.mnuVerResultadosParcialesDeEmbalses.Name = "mnuVerResultadosParcialesDeEmbalses"
        resources.ApplyResources(Me.mnuVerResultadosParcialesDeEmbalses, "mnuVerResultadosParcialesDeEmbalses")
        '
        'mnuVerDatosParaCalibraciónDeConducciones
        '
        Me.mnuVerDatosParaCalibraciónDeConducciones.Name = "mnuVerDatosParaCalibraciónDeConducciones"
        resources.ApplyResources(Me.mnuVerDatosParaCalibraciónDeConducciones, "mnuVerDatosParaCalibraciónDeConducciones")
        '
        'mnuVerDatosParaCalibraciónDeEmbalses
        '
        Me.mnuVerDatosParaCalibraciónDeEmbalses.Name = "mnuVerDatosParaCalibraciónDeEmbalses"
        resources.ApplyResources(Me.mnuVerDatosParaCalibraciónDeEmbalses, "mnuVerDatosParaCalibraciónDeEmbalses")
        '
        'mnuVerIncidenciasDelModelo
        '
        Me.mnuVerIncidenciasDelModelo.Name = "mnuVerIncidenciasDelModelo"
        resources.ApplyResources(Me.mnuVerIncidenciasDelModelo, "mnuVerIncidenciasDelModelo")
        '
        'mnuVerResultadosOptiGes
        '
        Me.mnuVerResultadosOptiGes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVerEcoDeDatosOptiGes, Me.mnuVerResumenDeResultadosOptiGes})
        Me.mnuVerResultadosOptiGes.Name = "mnuVerResultadosOptiGes"
        resources.ApplyResources(Me.mnuVerResultadosOptiGes, "mnuVerResultadosOptiGes")
        '
        'mnuVerEcoDeDatosOptiGes
        '
        Me.mnuVerEcoDeDatosOptiGes.Name = "mnuVerEcoDeDatosOptiGes"
        resources.ApplyResources(Me.mnuVerEcoDeDatosOptiGes, "mnuVerEcoDeDatosOptiGes")
        '
        'mnuVerResumenDeResultadosOptiGes
        '
        Me.mnuVerResumenDeResultadosOptiGes.Name = "mnuVerResumenDeResultadosOptiGes"
        resources.ApplyResources(Me.mnuVerResumenDeResultadosOptiGes, "mnuVerResumenDeResultadosOptiGes")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'VerRelacionesSecundariasToolStripMenuItem
        '
        Me.VerRelacionesSecundariasToolStripMenuItem.CheckOnClick = True
        Me.VerRelacionesSecundariasToolStripMenuItem.Name = "VerRelacionesSecundariasToolStripMenuItem"
        resources.ApplyResources(Me.VerRelacionesSecundariasToolStripMenuItem, "VerRelacionesSecundariasToolStripMenuItem")
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GisSimGesToolStripMenuItem, Me.RenumerarElementosToolStripMenuItem, Me.CopiaTopologíaABDToolStripMenuItem, Me.HerramientasExternasToolStripMenuItem, Me.HerramientasSeparator})
        Me.ToolsMenu.Name = "ToolsMenu"
        resources.ApplyResources(Me.ToolsMenu, "ToolsMenu")
        '
        'GisSimGesToolStripMenuItem
        '
        Me.GisSimGesToolStripMenuItem.Name = "GisSimGesToolStripMenuItem"
        resources.ApplyResources(Me.GisSimGesToolStripMenuItem, "GisSimGesToolStripMenuItem")
        '
        'RenumerarElementosToolStripMenuItem
        '
        Me.RenumerarElementosToolStripMenuItem.Name = "RenumerarElementosToolStripMenuItem"
        resources.ApplyResources(Me.RenumerarElementosToolStripMenuItem, "RenumerarElementosToolStripMenuItem")
        '
        'CopiaTopologíaABDToolStripMenuItem
        '
        Me.CopiaTopologíaABDToolStripMenuItem.Name = "CopiaTopologíaABDToolStripMenuItem"
        resources.ApplyResources(Me.CopiaTopologíaABDToolStripMenuItem, "CopiaTopologíaABDToolStripMenuItem")
        '
        'HerramientasExternasToolStripMenuItem
        '
        Me.HerramientasExternasToolStripMenuItem.Name = "HerramientasExternasToolStripMenuItem"
        resources.ApplyResources(Me.HerramientasExternasToolStripMenuItem, "HerramientasExternasToolStripMenuItem")
        '
        'HerramientasSeparator
        '
        Me.HerramientasSeparator.Name = "HerramientasSeparator"
        resources.ApplyResources(Me.HerramientasSeparator, "HerramientasSeparator")
        '
        'ModelosToolStripMenuItem
        '
        Me.ModelosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimGesToolStripMenuItem, Me.GescalToolStripMenuItem, Me.SimRiskToolStripMenuItem, Me.OptiGesToolStripMenuItem, Me.ToolStripSeparator9, Me.OpcionesDelProyectoToolStripMenuItem})
        Me.ModelosToolStripMenuItem.Name = "ModelosToolStripMenuItem"
        resources.ApplyResources(Me.ModelosToolStripMenuItem, "ModelosToolStripMenuItem")
        '
        'SimGesToolStripMenuItem
        '
        Me.SimGesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSimGesParametros, Me.mnuValidarDiseno, Me.mnuSimGesCrearArchivosDeDatos, Me.mnuEjecutarSimges})
        Me.SimGesToolStripMenuItem.Name = "SimGesToolStripMenuItem"
        resources.ApplyResources(Me.SimGesToolStripMenuItem, "SimGesToolStripMenuItem")
        '
        'mnuSimGesParametros
        '
        Me.mnuSimGesParametros.Name = "mnuSimGesParametros"
        resources.ApplyResources(Me.mnuSimGesParametros, "mnuSimGesParametros")
        '
        'mnuValidarDiseno
        '
        Me.mnuValidarDiseno.Name = "mnuValidarDiseno"
        resources.ApplyResources(Me.mnuValidarDiseno, "mnuValidarDiseno")
        '
        'mnuSimGesCrearArchivosDeDatos
        '
        Me.mnuSimGesCrearArchivosDeDatos.Name = "mnuSimGesCrearArchivosDeDatos"
        resources.ApplyResources(Me.mnuSimGesCrearArchivosDeDatos, "mnuSimGesCrearArchivosDeDatos")
        '
        'mnuEjecutarSimges
        '
        Me.mnuEjecutarSimges.Name = "mnuEjecutarSimges"
        resources.ApplyResources(Me.mnuEjecutarSimges, "mnuEjecutarSimges")
        '
        'GescalToolStripMenuItem
        '
        Me.GescalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCalidadParametros, Me.mnuValidarDisenoGesCal, Me.mnuGesCalCrearArchivosDeDatos, Me.mnuEjecutarGesCal})
        Me.GescalToolStripMenuItem.Name = "GescalToolStripMenuItem"
        resources.ApplyResources(Me.GescalToolStripMenuItem, "GescalToolStripMenuItem")
        '
        'mnuCalidadParametros
        '
        Me.mnuCalidadParametros.Name = "mnuCalidadParametros"
        resources.ApplyResources(Me.mnuCalidadParametros, "mnuCalidadParametros")
        '
        'mnuValidarDisenoGesCal
        '
        Me.mnuValidarDisenoGesCal.Name = "mnuValidarDisenoGesCal"
        resources.ApplyResources(Me.mnuValidarDisenoGesCal, "mnuValidarDisenoGesCal")
        '
        'mnuGesCalCrearArchivosDeDatos
        '
        Me.mnuGesCalCrearArchivosDeDatos.Name = "mnuGesCalCrearArchivosDeDatos"
        resources.ApplyResources(Me.mnuGesCalCrearArchivosDeDatos, "mnuGesCalCrearArchivosDeDatos")
        '
        'mnuEjecutarGesCal
        '
        Me.mnuEjecutarGesCal.Name = "mnuEjecutarGesCal"
        resources.ApplyResources(Me.mnuEjecutarGesCal, "mnuEjecutarGesCal")
        '
        'SimRiskToolStripMenuItem
        '
        Me.SimRiskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatosRestriccionesGeneralesToolStripMenuItem, Me.ParámetrosModeloSimRiskToolStripMenuItem, Me.mnuValidarDatosSimRisk, Me.EjecutarSimRiskToolStripMenuItem})
        Me.SimRiskToolStripMenuItem.Name = "SimRiskToolStripMenuItem"
        resources.ApplyResources(Me.SimRiskToolStripMenuItem, "SimRiskToolStripMenuItem")
        '
        'DatosRestriccionesGeneralesToolStripMenuItem
        '
        Me.DatosRestriccionesGeneralesToolStripMenuItem.Name = "DatosRestriccionesGeneralesToolStripMenuItem"
        resources.ApplyResources(Me.DatosRestriccionesGeneralesToolStripMenuItem, "DatosRestriccionesGeneralesToolStripMenuItem")
        '
        'ParámetrosModeloSimRiskToolStripMenuItem
        '
        Me.ParámetrosModeloSimRiskToolStripMenuItem.Name = "ParámetrosModeloSimRiskToolStripMenuItem"
        resources.ApplyResources(Me.ParámetrosModeloSimRiskToolStripMenuItem, "ParámetrosModeloSimRiskToolStripMenuItem")
        '
        'mnuValidarDatosSimRisk
        '
        Me.mnuValidarDatosSimRisk.Name = "mnuValidarDatosSimRisk"
        resources.ApplyResources(Me.mnuValidarDatosSimRisk, "mnuValidarDatosSimRisk")
        '
        'EjecutarSimRiskToolStripMenuItem
        '
        Me.EjecutarSimRiskToolStripMenuItem.Name = "EjecutarSimRiskToolStripMenuItem"
        resources.ApplyResources(Me.EjecutarSimRiskToolStripMenuItem, "EjecutarSimRiskToolStripMenuItem")
        '
        'OptiGesToolStripMenuItem
        '
        Me.OptiGesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOptiGesParametros, Me.mnuValidarDiseñoOptiGes, Me.mnuOptiGesCrearArchivoDatos, Me.mnuEjecutarOptiGes})
        Me.OptiGesToolStripMenuItem.Name = "OptiGesToolStripMenuItem"
        resources.ApplyResources(Me.OptiGesToolStripMenuItem, "OptiGesToolStripMenuItem")
        '
        'mnuOptiGesParametros
        '
        Me.mnuOptiGesParametros.Name = "mnuOptiGesParametros"
        resources.ApplyResources(Me.mnuOptiGesParametros, "mnuOptiGesParametros")
        '
        'mnuValidarDiseñoOptiGes
        '
        Me.mnuValidarDiseñoOptiGes.Name = "mnuValidarDiseñoOptiGes"
        resources.ApplyResources(Me.mnuValidarDiseñoOptiGes, "mnuValidarDiseñoOptiGes")
        '
        'mnuOptiGesCrearArchivoDatos
        '
        Me.mnuOptiGesCrearArchivoDatos.Name = "mnuOptiGesCrearArchivoDatos"
        resources.ApplyResources(Me.mnuOptiGesCrearArchivoDatos, "mnuOptiGesCrearArchivoDatos")
        '
        'mnuEjecutarOptiGes
        '
        Me.mnuEjecutarOptiGes.Name = "mnuEjecutarOptiGes"
        resources.ApplyResources(Me.mnuEjecutarOptiGes, "mnuEjecutarOptiGes")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'OpcionesDelProyectoToolStripMenuItem
        '
        Me.OpcionesDelProyectoToolStripMenuItem.Name = "OpcionesDelProyectoToolStripMenuItem"
        resources.ApplyResources(Me.OpcionesDelProyectoToolStripMenuItem, "OpcionesDelProyectoToolStripMenuItem")
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        resources.ApplyResources(Me.WindowsMenu, "WindowsMenu")
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        resources.ApplyResources(Me.CascadeToolStripMenuItem, "CascadeToolStripMenuItem")
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        resources.ApplyResources(Me.TileVerticalToolStripMenuItem, "TileVerticalToolStripMenuItem")
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        resources.ApplyResources(Me.TileHorizontalToolStripMenuItem, "TileHorizontalToolStripMenuItem")
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        resources.ApplyResources(Me.ArrangeIconsToolStripMenuItem, "ArrangeIconsToolStripMenuItem")
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IdiomaToolStripMenuItem, Me.LicenciaToolStripMenuItem, Me.ToolStripSeparator11, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        resources.ApplyResources(Me.HelpMenu, "HelpMenu")
        '
        'IdiomaToolStripMenuItem
        '
        Me.IdiomaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EspañolToolStripMenuItem, Me.InglesToolStripMenuItem})
        Me.IdiomaToolStripMenuItem.Name = "IdiomaToolStripMenuItem"
        resources.ApplyResources(Me.IdiomaToolStripMenuItem, "IdiomaToolStripMenuItem")
        '
        'EspañolToolStripMenuItem
        '
        Me.EspañolToolStripMenuItem.Name = "EspañolToolStripMenuItem"
        resources.ApplyResources(Me.EspañolToolStripMenuItem, "EspañolToolStripMenuItem")
        '
        'InglesToolStripMenuItem
        '
        Me.InglesToolStripMenuItem.Name = "InglesToolStripMenuItem"
        resources.ApplyResources(Me.InglesToolStripMenuItem, "InglesToolStripMenuItem")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'ToolStrip
        '
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator2, Me.Escenario, Me.ToolStripButton1, Me.btnFicha, Me.ToolStripSeparator7})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip.Name = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.NewToolStripButton, "NewToolStripButton")
        Me.NewToolStripButton.Name = "NewToolStripButton"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OpenToolStripButton, "OpenToolStripButton")
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SaveToolStripButton, "SaveToolStripButton")
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.PrintToolStripButton, "PrintToolStripButton")
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.PrintPreviewToolStripButton, "PrintPreviewToolStripButton")
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'Escenario
        '
        Me.Escenario.Name = "Escenario"
        resources.ApplyResources(Me.Escenario, "Escenario")
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        '
        'btnFicha
        '
        Me.btnFicha.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnFicha.Name = "btnFicha"
        resources.ApplyResources(Me.btnFicha, "btnFicha")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        resources.ApplyResources(Me.StatusStrip, "StatusStrip")
        Me.StatusStrip.Name = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        resources.ApplyResources(Me.ToolStripStatusLabel, "ToolStripStatusLabel")
        '
        'Save1
        '
        Me.Save1.DefaultExt = "bda"
        resources.ApplyResources(Me.Save1, "Save1")
        '
        'HerramientasDataSet1
        '
        Me.HerramientasDataSet1.DataSetName = "HerramientasDataSet"
        Me.HerramientasDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LicenciaToolStripMenuItem
        '
        Me.LicenciaToolStripMenuItem.Name = "LicenciaToolStripMenuItem"
        resources.ApplyResources(Me.LicenciaToolStripMenuItem, "LicenciaToolStripMenuItem")
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'Main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Main"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.HerramientasDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
