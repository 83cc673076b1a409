Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AquaToolDMA.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property AccElemRecargaCercaManantial() As String
            Get
                Return ResourceManager.GetString("AccElemRecargaCercaManantial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AccElemRecargaLejosManantial() As String
            Get
                Return ResourceManager.GetString("AccElemRecargaLejosManantial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AccElemRecargaLluvia() As String
            Get
                Return ResourceManager.GetString("AccElemRecargaLluvia", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AccElemRecargaNeta() As String
            Get
                Return ResourceManager.GetString("AccElemRecargaNeta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property btnFicha() As String
            Get
                Return ResourceManager.GetString("btnFicha", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property btnGrafico() As String
            Get
                Return ResourceManager.GetString("btnGrafico", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dataError2() As String
            Get
                Return ResourceManager.GetString("dataError2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errArchivoSinEscenarios() As String
            Get
                Return ResourceManager.GetString("errArchivoSinEscenarios", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errElProyectoNoEstaAberto() As String
            Get
                Return ResourceManager.GetString("errElProyectoNoEstaAberto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errNoCampoEtiqueta() As String
            Get
                Return ResourceManager.GetString("errNoCampoEtiqueta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errNoCampoIDGis() As String
            Get
                Return ResourceManager.GetString("errNoCampoIDGis", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errNoExisteElArchivoTopologia() As String
            Get
                Return ResourceManager.GetString("errNoExisteElArchivoTopologia", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errNoNombreCapaGis() As String
            Get
                Return ResourceManager.GetString("errNoNombreCapaGis", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorElemNoEncontrado() As String
            Get
                Return ResourceManager.GetString("ErrorElemNoEncontrado", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errSeleccionarModelo() As String
            Get
                Return ResourceManager.GetString("errSeleccionarModelo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property errShapefileSinCampos() As String
            Get
                Return ResourceManager.GetString("errShapefileSinCampos", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mgbAceptarCambiosCurvasModulacion() As String
            Get
                Return ResourceManager.GetString("mgbAceptarCambiosCurvasModulacion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgAgnioInicial() As String
            Get
                Return ResourceManager.GetString("msgAgnioInicial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgBorrarElemento() As String
            Get
                Return ResourceManager.GetString("msgBorrarElemento", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgCarpetaEscenario() As String
            Get
                Return ResourceManager.GetString("msgCarpetaEscenario", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgCurvaUnidad() As String
            Get
                Return ResourceManager.GetString("msgCurvaUnidad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgCurvaUsada() As String
            Get
                Return ResourceManager.GetString("msgCurvaUsada", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgDebeReiniciarAplicacion() As String
            Get
                Return ResourceManager.GetString("msgDebeReiniciarAplicacion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgDebeSeleccionarUnElemento() As String
            Get
                Return ResourceManager.GetString("msgDebeSeleccionarUnElemento", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgElementoNoEditableOptiGes() As String
            Get
                Return ResourceManager.GetString("msgElementoNoEditableOptiGes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEliminarCapa() As String
            Get
                Return ResourceManager.GetString("msgEliminarCapa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEliminarIndicadorAlarma() As String
            Get
                Return ResourceManager.GetString("msgEliminarIndicadorAlarma", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgGuardarCambios() As String
            Get
                Return ResourceManager.GetString("msgGuardarCambios", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgImposibleBorrarConectado() As String
            Get
                Return ResourceManager.GetString("msgImposibleBorrarConectado", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgIndicadorBorrarElementos() As String
            Get
                Return ResourceManager.GetString("msgIndicadorBorrarElementos", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNoHayAdjunto() As String
            Get
                Return ResourceManager.GetString("msgNoHayAdjunto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNombreCurva() As String
            Get
                Return ResourceManager.GetString("msgNombreCurva", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNombreEscenario() As String
            Get
                Return ResourceManager.GetString("msgNombreEscenario", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNombreModelo() As String
            Get
                Return ResourceManager.GetString("msgNombreModelo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNoSeHaEncontradoelProyecto() As String
            Get
                Return ResourceManager.GetString("msgNoSeHaEncontradoelProyecto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNoSeHaEspecificadoComando() As String
            Get
                Return ResourceManager.GetString("msgNoSeHaEspecificadoComando", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNoSeHaSeleccionadoElemento() As String
            Get
                Return ResourceManager.GetString("msgNoSeHaSeleccionadoElemento", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNudoFinalNoValido() As String
            Get
                Return ResourceManager.GetString("msgNudoFinalNoValido", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgNumAgnios() As String
            Get
                Return ResourceManager.GetString("msgNumAgnios", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgSeleccionarReglaOperacion() As String
            Get
                Return ResourceManager.GetString("msgSeleccionarReglaOperacion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgSoloUnEscenario() As String
            Get
                Return ResourceManager.GetString("msgSoloUnEscenario", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgValorNoValido() As String
            Get
                Return ResourceManager.GetString("msgValorNoValido", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgYaExisteUnModelo() As String
            Get
                Return ResourceManager.GetString("msgYaExisteUnModelo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContCaudalFinMes() As String
            Get
                Return ResourceManager.GetString("ParContCaudalFinMes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContEvaporacionEfectiva() As String
            Get
                Return ResourceManager.GetString("ParContEvaporacionEfectiva", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContRelacionRio() As String
            Get
                Return ResourceManager.GetString("ParContRelacionRio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContSalidasAcuifero() As String
            Get
                Return ResourceManager.GetString("ParContSalidasAcuifero", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContSalidasAcuiferoxL() As String
            Get
                Return ResourceManager.GetString("ParContSalidasAcuiferoxL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContSalidasAcuiferoyD() As String
            Get
                Return ResourceManager.GetString("ParContSalidasAcuiferoyD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContSalidasAlRio() As String
            Get
                Return ResourceManager.GetString("ParContSalidasAlRio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContSalidasAzarbes() As String
            Get
                Return ResourceManager.GetString("ParContSalidasAzarbes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContSalidasDosRios() As String
            Get
                Return ResourceManager.GetString("ParContSalidasDosRios", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContVolumenAlmacenado() As String
            Get
                Return ResourceManager.GetString("ParContVolumenAlmacenado", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContVolumenCelda1() As String
            Get
                Return ResourceManager.GetString("ParContVolumenCelda1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContVolumenCelda2() As String
            Get
                Return ResourceManager.GetString("ParContVolumenCelda2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ParContVolumenFinMes() As String
            Get
                Return ResourceManager.GetString("ParContVolumenFinMes", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
