' Edits five kinds of network element (aquifer, inflow series, additional pumping, hydroelectric
' plant and conduction) from the main form. Each routine fills a dialog instance with data from
' AqtData for CodElemento and hides tabs depending on the modelling-mode flags (OptiGes, GesCal,
' SimRisk). It then shows the dialog modally. On OK it writes the edited tables back through
' AqtData's Update methods and returns ValidarElemento's result. Cancel or any uncaught exception
' returns False, and a dialog that has been shown is disposed in both branches.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports OleDb
Imports MapWinInterfaces


Partial Public Class Main
    Inherits System.Windows.Forms.Form
#Region "Conjunto de DataTables que representan la informacion de inicializacion del modelo"

#End Region

#Region "Procedimientos y funciones asociados a las acciones de edicion"
#Region "Acuífero"

    ''' <summary>
    ''' Edita los datos de un acuífero
    ''' </summary>
    Private Function EditarAcuifero8(ByVal CodElemento As Integer, ByVal Tipo As Data.TipoElemento) As Boolean
        ' Any exception not caught by an inner Try ends up here, shows a critical message and
        ' makes the function return False.
        Try
            ' In OptiGes mode aquifers are not editable: Exit Function leaves the Boolean return
            ' at its default False, and no data is loaded and no dialog is shown.
            If AqtData.praModelarOptiGes Then
                MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                Exit Function
            End If

            ' Each property receives the rows for CodElemento. The same properties are read back
            ' after OK and handed to the Update calls, so whatever the dialog leaves in them is
            ' what gets saved.
            Acuifero8.Tipo = Tipo
            Acuifero8.Escenario = AqtData.DameEscElemRow(CodElemento)
            Acuifero8.EstadoInicial = AqtData.DameAcuifEstadoInicial(CodElemento)
            Acuifero8.AcuifAEPozos = AqtData.DameAcuifAEPozos(CodElemento)
            Acuifero8.AccionesElementales = AqtData.DameAccElem(CodElemento)
            Acuifero8.ParamControl = AqtData.DameListaParamControl
            Acuifero8.Elemento = AqtData.DameAcuiferoRow(CodElemento)

            ' Quality data is loaded only in GesCal mode. A loading failure is swallowed silently,
            ' so the dialog still opens with MCCondIniciales or Toxicos left as they were.
            If AqtData.praModelarGesCal Then 'Cargo los datos de la parte de calidad del acuifero
                Try
                    Acuifero8.MCCondIniciales = AqtData.CalidadDameCondIniciales(CodElemento)
                    Acuifero8.Toxicos = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
                Catch ex As Exception

                End Try
            Else
                ' Without GesCal the quality tab is removed by key, so the user never sees quality
                ' fields that would not be saved.
                Acuifero8.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If

            ' On OK the save order is: scenario and topology, element row, elementary actions,
            ' wells, initial state, and then, in GesCal only, the quality tables.
            If Acuifero8.ShowDialog = DialogResult.OK Then
                UpdateEscElem_y_Topologia(Acuifero8.Escenario)
                AqtData.UpdateAcuiferoRow(Acuifero8.Elemento)
                AqtData.UpdateAcuiferoAccionesElementales(Acuifero8.AccionesElementales)
                AqtData.UpdateAcuiferoAEPozos(Acuifero8.AcuifAEPozos)
                AqtData.UpdateAcuiferoEstadoInicial(Acuifero8.EstadoInicial)
                If AqtData.praModelarGesCal Then
                    ' A quality save error is shown as a plain message but does not stop the
                    ' validation that follows.
                    Try
                        AqtData.UpdateCalidadCondIniciales(Acuifero8.MCCondIniciales)
                        AqtData.UpdateCalidadConcentracionesToxicos(Acuifero8.Toxicos)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                ' The dialog is disposed only after all of its data has been read back and saved.
                Acuifero8.Dispose()
                ' The caller gets ValidarElemento's verdict on the freshly saved element rather
                ' than a plain True.
                EditarAcuifero8 = ValidarElemento(CodElemento)
            Else
                Acuifero8.Dispose()
                EditarAcuifero8 = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            EditarAcuifero8 = False
        End Try
    End Function

#End Region
#Region "Aportaciones (propias)"

    ''' <summary>
    ''' Edita las series de aportaciones
    ''' </summary>
    Private Function EditarAportacion(ByVal CodElemento As Integer) As Boolean
        Try
            ' The file-based row is fetched whatever the data source is, but it is only used when
            ' FuenteDatos is 3.
            Dim ApoFlexRow As AQTDataSet.AportacionArchivoRow

            Aportacion.Escenario = AqtData.DameEscElemRow(CodElemento)
            ApoFlexRow = AqtData.DameAportacionArchivoRow(CodElemento)
            Aportacion.Elemento = AqtData.DameAportacionRow(CodElemento)

            ' FuenteDatos decides which flow series is loaded: 1 gives the mean monthly pivot, 2
            ' the historical pivot, and 3 the column names read from the file in praArchAport.
            ' Both pivots are requested with the same code 202.
            Select Case Aportacion.Elemento.FuenteDatos
                Case 1 'Medio
                    Aportacion.ApoMediaPivot = AqtData.DameAportacionMedioPivot(CodElemento, 202)
                Case 2 'Historico
                    Aportacion.ApoHistoPivot = AqtData.DameAportacionHistoPivot(CodElemento, 202)
                Case 3 'Flexible
                    ' If reading the file fails, Columnas and ElementoArchivo stay unset and no
                    ' error is shown.
                    Try
                        Aportacion.Columnas = AqtData.LeerColumnasAportacion(AqtData.praArchAport)
                        Aportacion.ElementoArchivo = ApoFlexRow
                    Catch ex As Exception

                    End Try

            End Select
            ' The simulation inflow data is assigned in every mode, after the source-specific
            ' series.
            Aportacion.DatosAportacionSimGes = AqtData.DatosAportacionesSimGes

            If AqtData.praModelarGesCal Then 'Cargo los datos de calidad
                Try
                    ' The quality tab is shown. Contaminantes must be assigned before the combo is
                    ' checked, because the pivot below is keyed by the combo's current selection.
                    Aportacion.TabControl1.TabPages("tbCalidad").Show()
                    Aportacion.Contaminantes = AqtData.CalidadDameContaminantesActivos()
                    If Aportacion.cmbContaminantes.SelectedValue IsNot Nothing Then
                        Select Case Aportacion.Elemento.FuenteDatosCalidad
                            Case 1 'Medio
                                ' The series code is the selected pollutant value plus 1000, so
                                ' pollutant 3 gives code 1003. This keeps quality series apart
                                ' from the flow code 202.
                                Aportacion.ApoMediaPivotCal = AqtData.DameAportacionMedioPivot(CodElemento, Aportacion.cmbContaminantes.SelectedValue + 1000)
                            Case 2 'Historico
                                Aportacion.ApoHistoPivotCal = AqtData.DameAportacionHistoPivot(CodElemento, Aportacion.cmbContaminantes.SelectedValue + 1000)
                        End Select
                    End If
                    Aportacion.ContaminantesToxicos = AqtData.CalidadDameDatosGeneralesToxicos()
                    ' The same pattern applies to toxics with an offset of 2000, so toxic 3 gives
                    ' 2003. Nothing is loaded if the combo has no selection.
                    If Aportacion.cmbContaminantesToxicos.SelectedValue IsNot Nothing Then
                        Select Case Aportacion.Elemento.FuenteDatosCalidadToxicos
                            Case 1 'Medio
                                Aportacion.ApoMediaPivotCalToxicos = AqtData.DameAportacionMedioPivot(CodElemento, Aportacion.cmbContaminantesToxicos.SelectedValue + 2000)
                            Case 2 'Historico
                                Aportacion.ApoHistoPivotCalToxicos = AqtData.DameAportacionHistoPivot(CodElemento, Aportacion.cmbContaminantesToxicos.SelectedValue + 2000)
                        End Select
                    End If
                Catch ex As Exception

                End Try
                ' This line is outside the inner Try, so it runs even when loading the quality
                ' pivots failed.
                Aportacion.DatosAportacionGesCal = AqtData.DatosAportacionesGesCal
            Else
                Aportacion.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If


            If Aportacion.ShowDialog() = DialogResult.OK Then
                UpdateEscElem_y_Topologia(Aportacion.Escenario)
                AqtData.UpdateAportacionRow(Aportacion.Elemento)

                ' Saving follows the current FuenteDatos. For 1 and 2 the series is written only
                ' if the dialog produced DatosMedio or DatosHisto. For 3 the file row is always
                ' written.
                Select Case Aportacion.Elemento.FuenteDatos
                    Case 1 'Medio
                        If Aportacion.DatosMedio IsNot Nothing Then
                            AqtData.UpdateTauxMensualMedio(Aportacion.DatosMedio)
                        End If
                    Case 2 'Histórico
                        If Aportacion.DatosHisto IsNot Nothing Then
                            AqtData.UpdatetauxMensualHistorico(Aportacion.DatosHisto)
                        End If
                    Case 3 'Flexible
                        AqtData.UpdateAportacionArchivoRow(Aportacion.ElementoArchivo)
                End Select

                Aportacion.Dispose()
                EditarAportacion = ValidarElemento(CodElemento)
            Else
                Aportacion.Dispose()
                EditarAportacion = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            EditarAportacion = False
        End Try
    End Function

#End Region
#Region "Bombeo adicional"

    ''' <summary>
    ''' Edita los datos de un bombeo adicional
    ''' </summary>
    Private Function EditarBombeoAdicional(ByVal CodElemento As Integer) As Boolean
        Try
            ' OptiGes mode blocks editing here too and returns False without showing the dialog.
            If AqtData.praModelarOptiGes Then
                MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                Exit Function
            End If

            BombeoAdicional.Escenario = AqtData.DameEscElemRow(CodElemento)
            ' The elementary actions come from a list call with no element code, unlike the
            ' aquifer editor's per-element DameAccElem.
            BombeoAdicional.AccionesElementales = AqtData.DameListaAccElem
            BombeoAdicional.ParamControl = AqtData.DameListaParamControl
            BombeoAdicional.Elemento = AqtData.DameBombeosRow(CodElemento)

            ' Only the scenario and the pumping row are saved, and then the element is validated.
            If BombeoAdicional.ShowDialog() = DialogResult.OK Then
                UpdateEscElem_y_Topologia(BombeoAdicional.Escenario)
                AqtData.UpdateBombeoAdicionalRow(BombeoAdicional.Elemento)
                BombeoAdicional.Dispose()
                EditarBombeoAdicional = ValidarElemento(CodElemento)
            Else
                BombeoAdicional.Dispose()
                EditarBombeoAdicional = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            EditarBombeoAdicional = False
        End Try
    End Function

#End Region
#Region "Central hidroeléctrica"

    ''' <summary>
    ''' Edita los datos de una central hidroeléctrica
    ''' </summary>
    Private Function EditarCentralHidro(ByVal CodElemento As Integer) As Boolean
        Try
            ' Hydroelectric plants are also blocked in OptiGes mode and return False.
            If AqtData.praModelarOptiGes Then
                MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                Exit Function
            End If

            CentralHidro.Escenario = AqtData.DameEscElemRow(CodElemento)
            CentralHidro.ListaEmbalses = AqtData.DameListaEmbalses
            ' The target flow is the plant's own monthly series. It is saved with the same
            ' UpdateTauxMensualMedio used for mean inflows.
            CentralHidro.CaudalObjetivo = AqtData.DameCaudalObjetivoCentral(CodElemento)
            CentralHidro.ListaIndicadores = AqtData.DameListaIndicadores
            CentralHidro.Elemento = AqtData.DameCentralHidroRow(CodElemento)

            ' The SimRisk tab stays only when SimRisk modelling is active.
            If Not AqtData.praModelarSimRisk Then
                CentralHidro.TabControl1.TabPages.RemoveByKey("tbSimRisk")
            End If

            If CentralHidro.ShowDialog() = DialogResult.OK Then
                UpdateEscElem_y_Topologia(CentralHidro.Escenario)
                AqtData.UpdateCentralHidroRow(CentralHidro.Elemento)
                AqtData.UpdateTauxMensualMedio(CentralHidro.CaudalObjetivo)
                Try
                    ' Secondary relations are updated after the plant row has been saved. Any
                    ' failure is ignored, so validation still runs.
                    RelSecundarias(CodElemento)
                Catch ex As Exception

                End Try

                CentralHidro.Dispose()
                EditarCentralHidro = ValidarElemento(CodElemento)
            Else
                CentralHidro.Dispose()
                EditarCentralHidro = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            EditarCentralHidro = False
        End Try
    End Function

#End Region
#Region "Conducciones"

    ''' <summary>
    ''' Edita los datos de una conducción
    ''' </summary>
    Private Function EditarConduccion1(ByVal CodElemento As Integer) As Boolean
        Try
            ' The OptiGes flag is passed into the dialog, and the tab set is adjusted below to
            ' match it.
            Conduccion1.EsOptiGes = AqtData.praModelarOptiGes
            Conduccion1.Escenario = AqtData.DameEscElemRow(CodElemento)
            Conduccion1.ListaIndicadores = AqtData.DameListaIndicadores
            Conduccion1.Elemento = AqtData.DameConduccionRow(CodElemento)
            ' Maximum and minimum flows are monthly series for this conduction. Both are saved
            ' back after OK.
            Conduccion1.CaudalMaximo = AqtData.DameCaudalMaximoConduccion(CodElemento)
            Conduccion1.CaudalMinimo = AqtData.DameCaudalMinimoConduccion(CodElemento)
            If Not AqtData.praModelarOptiGes Then
                Conduccion1.TabControl1.TabPages.RemoveByKey("tbOptiGes")
            Else
                ' In OptiGes mode the segment costs are loaded. If none exist, a new cost record
                ' is created and then re-read, so the dialog always has rows to edit.
                Conduccion1.CosteTramo = AqtData.DameCosteTramoConduccion(CodElemento)
                If Conduccion1.CosteTramo.Rows.Count = 0 Then
                    AqtData.NewConduccionCosteTramo(CodElemento)
                    Conduccion1.CosteTramo = AqtData.DameCosteTramoConduccion(CodElemento)
                End If
                ' In OptiGes mode the SimGes tab is removed; outside OptiGes the OptiGes tab is
                ' removed instead.
                Conduccion1.TabControl1.TabPages.RemoveByKey("SimGes")
            End If

            If AqtData.praModelarGesCal Then
                Conduccion1.TabControl1.TabPages("tbCalidad").Show()
                Try
                    Conduccion1.ListaCurvasModulacion()

                    ' The temperature method is taken from the first row of the general quality
                    ' data. If that table is empty, 0 is used.
                    Dim DGCal As AQTDataSet.MC_DatosGeneralesDataTable = AqtData.DameDatosGeneralesCalidad

                    If DGCal.Rows.Count > 0 Then
                        Conduccion1.ModelaTemp = DGCal(0).MetodoTemp
                    Else
                        Conduccion1.ModelaTemp = 0
                    End If

                    Conduccion1.DatosGenerales = AqtData.CalidadDameDatosGeneralesConducciones(CodElemento)
                    ' The temperature data is requested with the element code and the fixed second
                    ' argument -2.
                    Conduccion1.MC_Temperatura = AqtData.CalidadMCTemperatura(CodElemento, -2)
                    Conduccion1.MC_Oxigeno = AqtData.CalidadDameMCOxigenoDisuelto(CodElemento)
                    ' The oxygen general data is derived from MC_Oxigeno, so this line must follow
                    ' the one that loads it.
                    Conduccion1.MCDCOxigeno = AqtData.CalidadDGOxigeno(CodElemento, Conduccion1.MC_Oxigeno)
                    Conduccion1.MCContaArbitrarios = AqtData.CalidadDameMCContaArbitrarios(CodElemento)
                    Conduccion1.MCContaminacionDifusa = AqtData.CalidadDameContaminacionDifusa(CodElemento)
                    Conduccion1.Solidos = AqtData.CalidadDameToxicosSolidosSuspendidos(CodElemento)
                    Conduccion1.Toxicos = AqtData.CalidadDameToxicosToxicos(CodElemento)

                    Conduccion1.Contaminantes = AqtData.CalidadDameDatosGeneralesToxicos()
                    Conduccion1.ToxicosInicial = AqtData.CalidadDameConcentracionesToxicos(CodElemento)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                Conduccion1.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If
            If Conduccion1.ShowDialog = DialogResult.OK Then
                UpdateEscElem_y_Topologia(Conduccion1.Escenario)
                AqtData.UpdateConduccionRow(Conduccion1.Elemento)
                AqtData.UpdateTauxMensualMedio(Conduccion1.CaudalMaximo)
                AqtData.UpdateTauxMensualMedio(Conduccion1.CaudalMinimo)
                ' Quality tables are saved only when GesCal is active and OptiGes is not. In
                ' OptiGes mode only the segment costs are written.
                If Not AqtData.praModelarOptiGes Then
                    If AqtData.praModelarGesCal Then
                        ' Each quality table has its own Try, so a failure in one is reported and
                        ' the remaining tables are still saved.
                        Try
                            AqtData.UpdateCalidadDGConducciones(CodElemento, Conduccion1.DatosGenerales)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Try
                            AqtData.UpdateCalidadMCTemperatura(Conduccion1.MC_Temperatura)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Try
                            ' The oxygen update needs both the general oxygen data and the oxygen
                            ' table, matching how they were loaded.
                            AqtData.UpdateCalidadOxigeno(CodElemento, Conduccion1.MCDCOxigeno, Conduccion1.MC_Oxigeno)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Try
                            AqtData.UpdateCalidadMCContaArbitrarios(Conduccion1.MCContaArbitrarios)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Try
                            AqtData.UpdateCalidadMCContaminacionDifusa(Conduccion1.MCContaminacionDifusa)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Try
                            AqtData.UpdateCalidadToxicosSolidosSuspendidos(Conduccion1.Solidos)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Try
                            AqtData.UpdateCalidadToxicosToxicos(Conduccion1.Toxicos)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Try
                            AqtData.UpdateCalidadConcentracionesToxicos(Conduccion1.ToxicosInicial)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                Else
                    ' Segment costs are saved with the same monthly-series update used for the
                    ' flow limits.
                    AqtData.UpdateTauxMensualMedio(Conduccion1.CosteTramo)
                End If
                Try
                    ' Secondary relations are refreshed after all saves. Errors are ignored so
                    ' that validation still decides the result.
                    RelSecundarias(CodElemento)
                Catch ex As Exception

                End Try

                Conduccion1.Dispose()

                EditarConduccion1 = ValidarElemento(CodElemento)
            Else
                Conduccion1.Dispose()
                EditarConduccion1 = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            EditarConduccion1 = False
        End Try
    End Function

#End Region
#End Region

End Class
