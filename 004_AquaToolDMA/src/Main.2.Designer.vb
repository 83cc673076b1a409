Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuVerResultadosSimGes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerEcoDeDatos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerDatosAportaciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerResumenDeResultados As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerResultadosAnuales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerIncidenciasDeLaSimulación As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerResultadosGesCal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerCalidadDeAportaciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerResultadosParcialesDeConducciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerResultadosParcialesDeEmbalses As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerDatosParaCalibraciónDeConducciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerDatosParaCalibraciónDeEmbalses As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerIncidenciasDelModelo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReglasOperacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBuscarElemento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenumerarElementosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VerRelacionesSecundariasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpcionesDelProyectoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuValidarDiseno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuValidarDisenoGesCal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEscenarios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEliminarEscenario As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimRiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParámetrosModeloSimRiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EjecutarSimRiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatosRestriccionesGeneralesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuValidarDatosSimRisk As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptiGesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptiGesParametros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuValidarDiseñoOptiGes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptiGesCrearArchivoDatos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEjecutarOptiGes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdiomaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EspañolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InglesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerResultadosOptiGes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerEcoDeDatosOptiGes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerResumenDeResultadosOptiGes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HerramientasExternasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HerramientasSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HerramientasDataSet1 As HerramientasDataSet
    Friend WithEvents CopiaTopologíaABDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportarEsquemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator

End Class
