' Opens a modal editor for one network element (reservoir, demand, return, demand intake or
' artificial recharge), fills it from AqtData and returns whether the saved element validates.
' Which tables get loaded and which tab pages are removed depend on the praModelarOptiGes,
' praModelarSimRisk and praModelarGesCal flags. Under DemoAquatool = 2 the OptiGes test is
' replaced by If True, and the quality code is compiled out. On OK each method first saves the
' scenario row through UpdateEscElem_y_Topologia, then writes back its tables and calls
' ValidarElemento. Any other dialog result disposes the editor and returns False without writing
' anything.
Option Strict Off
Option Explicit On

Imports System.Math
Imports MapWinGIS
Imports GestionModelosAux
Imports clReadEmbalses
Imports clReadDmda
Imports clReadTomas
Imports clReadRetornos
Imports clReadAcuiferos
Imports clSimRisk
Imports clRiverSystem
Imports clMuestreoA
Imports ModeloCalidad.clRescate
Imports Aplicacion
Imports ProyectarAportaciones
Imports GeneradorResFunc
Imports GeneradorResFunc.clGeneradorRes
Imports AquaToolDMA.DataBaseUpdater
Imports AquaTool.ImportarEsquema

Partial Public Class Main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads every reservoir table into the Embalse editor before ShowDialog, because the editor
    ''' only works on the properties set here. After OK the same properties are read back and saved.
    ''' Returns the ValidarElemento result, or False on cancel or on any exception outside the inner
    ''' Try blocks.
    ''' </summary>
    Private Function EditarEmbalse(ByVal CodElemento As Integer) As Boolean

        Try
            Dim fechaini As DateTime = Now
#If Not DemoAquatool = 2 Then
            ' This assignment is compiled only when DemoAquatool is not 2. Otherwise EsOptiGes is
            ' not set by this method.
            Embalse.EsOptiGes = AqtData.praModelarOptiGes
#End If
            ' This row is later passed to UpdateEscElem_y_Topologia, which saves it and uses its
            ' NomElem to keep the viewer name in step.
            Embalse.Escenario = AqtData.DameEscElemRow(CodElemento)
            Embalse.Acuiferos = AqtData.DameListaAcuiferos
            Embalse.AccionesElementales = AqtData.DameListaAccElem
            Embalse.ListaEmbalses = AqtData.DameListaNudosEmbalses
            ' The maximum, minimum and target volumes and the evaporation rate are each saved
            ' later through the same UpdateTauxMensualMedio call.
            Embalse.VolumenMaximo = AqtData.DameVolumenMaximoEmbalse(CodElemento)
            Embalse.VolumenMinimo = AqtData.DameVolumenMinimoEmbalse(CodElemento)
            Embalse.VolumenObjetivo = AqtData.DameVolumenObjetivoEmbalse(CodElemento)
            Embalse.TasaEvaporacion = AqtData.DameTasaEvaporacionEmbalse(CodElemento)
            Embalse.Geometria = AqtData.DameGeometriaEmbalse(CodElemento)
            Embalse.Elemento = AqtData.DameEmbalseRow(CodElemento)

#If Not DemoAquatool = 2 Then
            ' With OptiGes off (or always under DemoAquatool = 2), the OptiGes tab goes and the
            ' SimRisk tab stays only if SimRisk is modelled. With OptiGes on, the SimGes and
            ' SimRisk tabs go and only the OptiGes tab of the three remains.
            If AqtData.praModelarOptiGes = False Then
#Else
            If True Then
#End If
                Embalse.TabControl1.TabPages.RemoveByKey("tbOptiGes")

                If AqtData.praModelarSimRisk Then
                    ' The SimRisk tables are loaded under the same condition that saves them after
                    ' OK, so the save never uses tables this call did not load.
                    Embalse.SimRiskRiesgoEmbalse = AqtData.DameSimRiskRiesgoEmbalse(CodElemento)
                    Embalse.SimRiskCalcProb = AqtData.DameSimRiskCalcProbEmbalse(CodElemento)
                Else
                    Embalse.TabControl1.TabPages.RemoveByKey("tbSimRisk")
                End If
            Else
                Embalse.TabControl1.TabPages.RemoveByKey("tbSimGes")
                Embalse.TabControl1.TabPages.RemoveByKey("tbSimRisk")
            End If

            ' Quality data is loaded only when GesCal is modelled. Otherwise the quality tab is
            ' removed, so the user cannot edit data that was never loaded.
            If AqtData.praModelarGesCal Then
#If DemoAquatool <> 2 Then
                ' A failure here shows the message and still opens the dialog, which may leave
                ' some quality properties loaded and others not.
                Try
                    Embalse.ListaCurvasModulacion()

                    Dim dtMC_DatosGenerales As AQTDataSet.MC_DatosGeneralesDataTable = AqtData.DameDatosGeneralesCalidad
                    ' The temperature method comes from the first general-quality row. An empty
                    ' table gives 0.
                    If dtMC_DatosGenerales.Rows.Count > 0 Then
                        Embalse.ModelaTemp = dtMC_DatosGenerales(0).MetodoTemp
                    Else
                        Embalse.ModelaTemp = 0
                    End If
                    Embalse.DatosGenerales = AqtData.CalidadDameDatosGeneralesEmbalses(CodElemento)
                    Embalse.MCTemperaturaEpi = AqtData.CalidadMCTemperatura(CodElemento, -1)
                    Embalse.MCTemperaturaHipo = AqtData.CalidadMCTemperatura(CodElemento, 0)
                    Embalse.MC_Oxigeno = AqtData.CalidadDameMCOxigenoDisuelto(CodElemento)
                    ' The oxygen general data is built from the MC_Oxigeno table loaded on the
                    ' line above, so these two lines must keep this order.
                    Embalse.MCDCOxigeno = AqtData.CalidadDGOxigeno(CodElemento,
                                                              Embalse.MC_Oxigeno)

                    Embalse.MCContaArbitrarios = AqtData.CalidadDameMCContaArbitrarios(CodElemento)
                    Embalse.Contaminantes = AqtData.CalidadDameContaminantes
                    Embalse.MCCondIniciales = AqtData.CalidadDameCondIniciales(CodElemento)
                    Embalse.MCContaminacionDifusa = AqtData.CalidadDameContaminacionDifusa(CodElemento)
                    Embalse.Solidos = AqtData.CalidadDameToxicosSolidosSuspendidos(CodElemento)
                    Embalse.Toxicos = AqtData.CalidadDameToxicosToxicos(CodElemento)
                    Embalse.ContaminantesToxicos = AqtData.CalidadDameDatosGeneralesToxicos()
                    Embalse.ToxicosInicial = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
#End If
            Else
                Embalse.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If

            Dim fechafin As DateTime = Now
            ' Only OK commits. Any other result skips every write below.
            If Embalse.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The scenario row is saved first, so a name change reaches the viewer before the
                ' element-specific tables are written.
                UpdateEscElem_y_Topologia(Embalse.Escenario)
                AqtData.UpdateEmbalseRow(Embalse.Elemento)
                AqtData.UpdateTauxMensualMedio(Embalse.VolumenMaximo)
                AqtData.UpdateTauxMensualMedio(Embalse.VolumenMinimo)
                AqtData.UpdateTauxMensualMedio(Embalse.VolumenObjetivo)
                AqtData.UpdateTauxMensualMedio(Embalse.TasaEvaporacion)
                AqtData.UpdateGeometriaEmbalse(Embalse.Geometria)

                    ' Each quality table is saved in its own Try. If one fails, its message is
                    ' shown (prefixed with the table name where one is given) and the remaining
                    ' tables are still saved.
                    If AqtData.praModelarGesCal Then
#If DemoAquatool <> 2 Then
                        Try
                            AqtData.UpdateCalidadDGEmbalses(CodElemento, Embalse.DatosGenerales)

                        Catch ex As Exception
                            MsgBox("DGEmbalses:" + ex.Message)

                        End Try
                        Try
                            AqtData.UpdateCalidadMCTemperatura(Embalse.MCTemperaturaEpi)
                        Catch ex As Exception
                            MsgBox("MCTemperatura:" + ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadMCTemperatura(Embalse.MCTemperaturaHipo)
                        Catch ex As Exception
                            MsgBox("MCTemperatura:" + ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadOxigeno(CodElemento, Embalse.MCDCOxigeno, Embalse.MC_Oxigeno)
                        Catch ex As Exception
                            MsgBox("Oxigeno:" + ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadMCContaArbitrarios(Embalse.MCContaArbitrarios)
                        Catch ex As Exception
                            MsgBox("MCContaArbitrarios:" + ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadCondIniciales(Embalse.MCCondIniciales)
                        Catch ex As Exception
                            MsgBox("CondIniciales:" + ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadMCContaminacionDifusa(Embalse.MCContaminacionDifusa)
                        Catch ex As Exception
                            MsgBox("MCContaminacionDifusa:" + ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadToxicosSolidosSuspendidos(Embalse.Solidos)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadToxicosToxicos(Embalse.Toxicos)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                        Try
                            AqtData.UpdateCalidadConcentracionesToxicos(Embalse.ToxicosInicial)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
#End If
                    End If
#If Not DemoAquatool = 2 Then
                ' This matches the load condition, so the SimRisk statistics are saved only when
                ' they were loaded above.
                If AqtData.praModelarOptiGes = False Then
#Else
                If True Then
#End If
                    If AqtData.praModelarSimRisk Then
                        AqtData.UpdateRKEstadisticas(Embalse.SimRiskRiesgoEmbalse)
                        AqtData.UpdateRKEstadisticas(Embalse.SimRiskCalcProb)
                    End If
                End If
                ' The editor is disposed once its properties have been saved. It is not used again
                ' in this method.
                Embalse.Dispose()

                ' Errors from RelSecundarias are swallowed, so validation still runs and only
                ' ValidarElemento decides the result.
                Try
                    RelSecundarias(CodElemento)
                Catch ex As Exception

                End Try

                Return ValidarElemento(CodElemento)
            Else
                Embalse.Dispose()
                Return False
            End If

        Catch ex As Exception
            ' Any exception not caught by an inner Try ends here: a critical message is shown and
            ' False is returned, the same as a cancel.
            MsgBox(ex.Message, vbCritical)
            Return False
        End Try

    End Function

    'Funcions d'edició dels elements
    Private Function EditarDemanda(ByVal CodElemento As Integer) As Boolean

        Try
#If Not DemoAquatool = 2 Then
            Demanda.EsOptiGes = AqtData.praModelarOptiGes
#End If
            Demanda.Escenario = AqtData.DameEscElemRow(CodElemento)
            ' The aquifer list and the elementary-action list are each fetched by two separate
            ' calls, one for each pair of editor properties.
            Demanda.AcuiferosBom = AqtData.DameListaAcuiferos
            Demanda.AcuiferosRe = AqtData.DameListaAcuiferos
            Demanda.ListaIndicadores = AqtData.DameListaIndicadoresDemanda
            Demanda.AccionesElementalesRe = AqtData.DameListaAccElem
            Demanda.AccionesElementalesBo = AqtData.DameListaAccElem
            Demanda.ParamControl = AqtData.DameListaParamControl

            Demanda.Elemento = AqtData.DameDemandaRow(CodElemento)
            Demanda.DemandaTotalMensual = AqtData.DameDemandaTotalMensual(CodElemento)

#If Not DemoAquatool = 2 Then
            If AqtData.praModelarOptiGes = False Then
#Else
            If True Then
#End If
                ' With OptiGes off, the SimRisk tables are loaded only if SimRisk is modelled.
                ' Otherwise the SimRisk tab is removed.
                Demanda.TabControl1.TabPages.RemoveByKey("tbOptiGes")
                If AqtData.praModelarSimRisk Then
                    Demanda.SimRiskRiesgoDemanda = AqtData.DameSimRiskRiesgoDemanda(CodElemento)
                    Demanda.SimRiskCalcProb = AqtData.DameSimRiskCalcProbDemanda(CodElemento)
                Else
                    Demanda.TabControl1.TabPages.RemoveByKey("tbSimRisk")
                End If
            Else
                ' The returns list is loaded only in OptiGes mode for a demand, alongside removing
                ' the SimGes and SimRisk tabs.
                Demanda.ListRetornos = AqtData.DameListaRetornos
                Demanda.TabControl1.TabPages.RemoveByKey("tbSimGes")
                Demanda.TabControl1.TabPages.RemoveByKey("tbSimRisk")
            End If

            If Demanda.ShowDialog = Windows.Forms.DialogResult.OK Then

                UpdateEscElem_y_Topologia(Demanda.Escenario)
                AqtData.UpdateDemandaRow(Demanda.Elemento)
                AqtData.UpdateTauxMensualMedio(Demanda.DemandaTotalMensual)
#If Not DemoAquatool = 2 Then
                ' The SimRisk statistics are saved only when OptiGes is off and SimRisk is on, the
                ' same case in which they were loaded. This block exists only when DemoAquatool is
                ' not 2.
                If AqtData.praModelarOptiGes = False AndAlso AqtData.praModelarSimRisk Then
                    AqtData.UpdateRKEstadisticas(Demanda.SimRiskRiesgoDemanda)
                    AqtData.UpdateRKEstadisticas(Demanda.SimRiskCalcProb)
                End If
#End If
                Demanda.Dispose()

                Try
                    RelSecundarias(CodElemento)
                Catch ex As Exception

                End Try

                Return ValidarElemento(CodElemento)
            Else
                Demanda.Dispose()
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The return editor works directly on the scenario row rather than on a separate element row,
    ''' so saving that row is the only non-quality write. Unlike the other editors, it does not call
    ''' RelSecundarias.
    ''' </summary>
    Private Function EditarRetorno(ByVal CodElemento As Integer) As Boolean

        Try
#If Not DemoAquatool = 2 Then
            Retorno.EsOptiGes = AqtData.praModelarOptiGes
#End If
            Retorno.Elemento = AqtData.DameEscElemRow(CodElemento)
            ' The quality controls are hidden or shown rather than removed, and the depuration and
            ' toxic tables are loaded only when GesCal is modelled.
            If AqtData.praModelarGesCal Then
                Retorno.TabControl1.Visible = True
                Retorno.lblCalidad.Visible = True
                Retorno.MCDepuracion = AqtData.CalidadDameMCDepuracion(CodElemento)
                Retorno.Toxicos = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
            Else
                Retorno.TabControl1.Visible = False
                Retorno.lblCalidad.Visible = False
            End If

            If Retorno.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateEscElem_y_Topologia(Retorno.Elemento)

#If Not DemoAquatool = 2 Then
                ' Quality tables are written only when OptiGes is off and GesCal is on, and only
                ' when DemoAquatool is not 2.
                If AqtData.praModelarOptiGes = False Then
                    If AqtData.praModelarGesCal Then
                        AqtData.UpdateCalidadMCDepuracion(Retorno.MCDepuracion)
                        AqtData.UpdateCalidadConcentracionesToxicos(Retorno.Toxicos)
                    End If
                End If
#End If

                Retorno.Dispose()
                Return ValidarElemento(CodElemento)
            Else
                Retorno.Dispose()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads a different set of tables depending on OptiGes. Without OptiGes it loads the monthly
    ''' peak, indicators and returns. With OptiGes it loads conduction maximum flow, minimum flow
    ''' and section cost. After OK the same split decides what is saved.
    ''' </summary>
    Private Function EditarTomaDemanda(ByVal CodElemento As Integer) As Boolean

        Try
#If Not DemoAquatool = 2 Then
            Toma.EsOptiGes = AqtData.praModelarOptiGes
#End If
            Toma.Escenario = AqtData.DameEscElemRow(CodElemento)
            Toma.Elemento = AqtData.DameTomaRow(CodElemento)

#If Not DemoAquatool = 2 Then
            If AqtData.praModelarOptiGes = False Then
#Else
            If True Then
#End If
                Toma.TabControl1.TabPages.RemoveByKey("tbOptiGes")
                ' Without OptiGes, the intake uses the monthly peak table, which is saved back at
                ' the matching branch after OK.
                Toma.ListaIndicadores = AqtData.DameListaIndicadores
                Toma.ListRetornos = AqtData.DameListaRetornos
                Toma.PuntaMensual = AqtData.DamePuntaMensualToma(CodElemento)

                If Not AqtData.praModelarSimRisk Then
                    Toma.TabControl1.TabPages.RemoveByKey("tbSimRisk")
                End If
            Else
                ' In OptiGes mode the three conduction tables must exist before the editor opens.
                ' Each one that is empty is created with defaults and then fetched again.
                Dim dtConduccionCaudalMaximo As AQTDataSet.TAuxMensualMedioDataTable

                dtConduccionCaudalMaximo = AqtData.DameCaudalMaximoConduccion(CodElemento)
                If dtConduccionCaudalMaximo.Rows.Count = 0 Then
                    'Si no hay registro del caudal maximo se crea uno donde el caudal máximo
                    ' sea el de la punta mensual y la frecuencia sea 12
                    AqtData.ConviertePuntaMensualTomaenQMaximo(CodElemento)
                End If

                ' Maximum flow is fetched again unconditionally. This picks up the record that
                ' ConviertePuntaMensualTomaenQMaximo may have just built from the monthly peak.
                Toma.CaudalMaximo = AqtData.DameCaudalMaximoConduccion(CodElemento)
                Dim dtQMin As AQTDataSet.TAuxMensualMedioDataTable = AqtData.DameCaudalMinimoConduccion(CodElemento)
                If dtQMin.Rows.Count = 0 Then
                    'Si no hay registro del caudal minimo se crea uno donde el caudal mínimo
                    ' sea cero en todos los meses.
                    AqtData.NewConduccionCaudalMinimo(CodElemento)
                    Toma.CaudalMinimo = AqtData.DameCaudalMinimoConduccion(CodElemento)
                Else
                    Toma.CaudalMinimo = dtQMin
                End If

                ' For example, a new intake has no cost rows: Rows.Count = 0 leads to
                ' NewConduccionCosteTramo, and the second fetch hands the editor the newly created
                ' rows.
                Toma.CosteTramo = AqtData.DameCosteTramoConduccion(CodElemento)
                If Toma.CosteTramo.Rows.Count = 0 Then
                    'Si no hay registro del coste del tramo se crea uno donde el coste sea cero en todos los meses.
                    AqtData.NewConduccionCosteTramo(CodElemento)
                    Toma.CosteTramo = AqtData.DameCosteTramoConduccion(CodElemento)
                End If

                Toma.TabControl1.TabPages.RemoveByKey("tbSimGes")
                Toma.TabControl1.TabPages.RemoveByKey("tbSimRisk")

            End If

            If AqtData.praModelarGesCal Then
#If DemoAquatool <> 2 Then
                ' Quality load errors are swallowed here without a message, and the dialog still
                ' opens.
                Try
                    Toma.Contaminantes = AqtData.CalidadDameContaminantes
                    Toma.MCDepuracion = AqtData.CalidadDameMCDepuracion(CodElemento)
                    Toma.Toxicos = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
                Catch ex As Exception

                End Try
#End If
            Else
                Toma.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If

            If Toma.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateEscElem_y_Topologia(Toma.Escenario)
                AqtData.UpdateTomaRow(Toma.Elemento)

#If Not DemoAquatool = 2 Then
                ' The save mirrors the load. Without OptiGes it writes the peak and, if GesCal is
                ' on, the quality tables. With OptiGes it writes cost, maximum flow and minimum
                ' flow.
                If AqtData.praModelarOptiGes = False Then
                    AqtData.UpdateTauxMensualMedio(Toma.PuntaMensual)
                    If AqtData.praModelarGesCal Then
                        Try

                            AqtData.UpdateCalidadMCDepuracion(Toma.MCDepuracion)
                            AqtData.UpdateCalidadConcentracionesToxicos(Toma.Toxicos)

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                Else
                    AqtData.UpdateTauxMensualMedio(Toma.CosteTramo)
                    AqtData.UpdateTauxMensualMedio(Toma.CaudalMaximo)
                    AqtData.UpdateTauxMensualMedio(Toma.CaudalMinimo)
                End If
#End If
                ' Here RelSecundarias runs before the editor is disposed. Its errors are ignored,
                ' and validation still follows.
                Try
                    RelSecundarias(CodElemento)
                Catch ex As Exception

                End Try

                Toma.Dispose()
                Return ValidarElemento(CodElemento)
            Else
                Toma.Dispose()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Artificial recharge cannot be edited under OptiGes. In that case the method warns the user
    ''' and returns without opening the editor.
    ''' </summary>
    Private Function EditarRecargaArtificial(ByVal CodElemento As Integer) As Boolean

        Try
            If AqtData.praModelarOptiGes = True Then
                MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                ' Exit Function returns the Boolean default, False, so the caller sees the same
                ' result as a cancelled edit.
                Exit Function
            End If

            Recarga.Escenario = AqtData.DameEscElemRow(CodElemento)
            Recarga.Elemento = AqtData.DameRecargaRow(CodElemento)
            Recarga.AccionesElementales = AqtData.DameListaAccElem

            If Recarga.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateEscElem_y_Topologia(Recarga.Escenario)
                AqtData.UpdateRecargaRow(Recarga.Elemento)

                Recarga.Dispose()
                Return ValidarElemento(CodElemento)
            Else
                Recarga.Dispose()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Saves the scenario row, and pushes the element name to the chVisor viewer only when it
    ''' differs from the viewer's current name. GuardarArchivo is therefore called only on a real
    ''' rename.
    ''' </summary>
    Private Sub UpdateEscElem_y_Topologia(ByVal elem As AQTDataSet.TAuxEscElemRow)
        AqtData.UpdateEscElemRow(elem)
        If chVisor.NombreElemento <> elem.NomElem Then
            chVisor.NombreElemento = elem.NomElem
            chVisor.GuardarArchivo()
        End If
    End Sub


End Class
