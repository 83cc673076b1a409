' Edits a conduction element through a modal dialog, keyed by the element code. Before showing the
' dialog, the code loads the element's scenario row, shared lists, conduction row and maximum and
' minimum flow from AqtData. When praModelarGesCal is True it also loads the water-quality data;
' otherwise it removes the quality tab. On OK it writes everything back, runs RelSecundarias and
' returns the result of ValidarElemento. On cancel or on an outer failure it disposes the dialog
' and returns False. The two routines differ only in their dialog, in Conduccion3 also receiving
' ParamControl, and in where the dialog is disposed.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Variables publicas especificas de la unidad"
#End Region

#Region "Problema"
    ''' <summary>
    ''' Returns ValidarElemento's result after a saved edit, or False when the user cancels or a
    ''' failure reaches the outer Catch. Conduccion2 is disposed on each of these three exits.
    ''' </summary>
    Private Function EditarConduccion2(ByVal CodElemento As Integer) As Boolean

        Try
            Conduccion2.Escenario = AqtData.DameEscElemRow(CodElemento)
            Conduccion2.AccionesElementales = AqtData.DameListaAccElem
            Conduccion2.Acuiferos = AqtData.DameListaAcuiferos

            ' The conduction row and both flow objects are loaded outside the quality branch, so
            ' they are set whichever mode is active.
            Conduccion2.Elemento = AqtData.DameConduccionRow(CodElemento)
            Conduccion2.CaudalMaximo = AqtData.DameCaudalMaximoConduccion(CodElemento)
            Conduccion2.CaudalMinimo = AqtData.DameCaudalMinimoConduccion(CodElemento)
            If AqtData.praModelarGesCal = True Then
                ' A failure in any quality load shows its message but does not stop the dialog.
                ' The dialog then opens with only the quality properties assigned before the
                ' failing call.
                Try
                    Conduccion2.ListaCurvasModulacion()
                    Dim Tabla As AQTDataSet.MC_DatosGeneralesDataTable
                    Tabla = AqtData.DameDatosGeneralesCalidad
                    ' ModelaTemp comes from the first row's MetodoTemp. An empty general-quality
                    ' table yields 0.
                    If Tabla.Rows.Count > 0 Then Conduccion2.ModelaTemp = Tabla(0).MetodoTemp Else Conduccion2.ModelaTemp = 0

                    Conduccion2.DatosGenerales = AqtData.CalidadDameDatosGeneralesConducciones(CodElemento)
                    Conduccion2.MC_Temperatura = AqtData.CalidadMCTemperatura(CodElemento, -2)
                    Conduccion2.MC_Oxigeno = AqtData.CalidadDameMCOxigenoDisuelto(CodElemento)
                    Conduccion2.MCDCOxigeno = AqtData.CalidadDGOxigeno(CodElemento, Conduccion2.MC_Oxigeno)
                    Conduccion2.MCContaArbitrarios = AqtData.CalidadDameMCContaArbitrarios(CodElemento)
                    Conduccion2.MCContaminacionDifusa = AqtData.CalidadDameContaminacionDifusa(CodElemento)
                    Conduccion2.Solidos = AqtData.CalidadDameToxicosSolidosSuspendidos(CodElemento)
                    Conduccion2.Toxicos = AqtData.CalidadDameToxicosToxicos(CodElemento)
                    Conduccion2.Contaminantes = AqtData.CalidadDameDatosGeneralesToxicos()
                    Conduccion2.ToxicosInicial = AqtData.CalidadDameConcentracionesToxicos(CodElemento)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                ' Without quality modelling the "tbCalidad" tab is removed, and none of the
                ' quality properties are assigned.
                Conduccion2.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If


            ' Nothing is written back unless the dialog closes with OK.
            If Conduccion2.ShowDialog = DialogResult.OK Then
                UpdateEscElem_y_Topologia(Conduccion2.Escenario)
                AqtData.UpdateConduccionRow(Conduccion2.Elemento)
                ' The maximum and minimum flow objects are both saved through the same
                ' UpdateTauxMensualMedio call.
                AqtData.UpdateTauxMensualMedio(Conduccion2.CaudalMaximo)
                AqtData.UpdateTauxMensualMedio(Conduccion2.CaudalMinimo)
                ' Each quality save has its own Try, so a failing table shows its message while
                ' the remaining tables are still saved. Earlier saves are not undone.
                If AqtData.praModelarGesCal = True Then
                    Try
                        AqtData.UpdateCalidadDGConducciones(CodElemento, Conduccion2.DatosGenerales)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadMCTemperatura(Conduccion2.MC_Temperatura)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        ' Oxygen is saved as the same pair it was loaded as: the element code, the
                        ' derived general data and the MC list.
                        AqtData.UpdateCalidadOxigeno(CodElemento, Conduccion2.MCDCOxigeno, Conduccion2.MC_Oxigeno)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try

                    Try
                        AqtData.UpdateCalidadMCContaArbitrarios(Conduccion2.MCContaArbitrarios)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadMCContaminacionDifusa(Conduccion2.MCContaminacionDifusa)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadToxicosSolidosSuspendidos(Conduccion2.Solidos)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadToxicosToxicos(Conduccion2.Toxicos)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadConcentracionesToxicos(Conduccion2.ToxicosInicial)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                End If


                ' Exceptions from RelSecundarias are discarded without a message, so validation
                ' still runs after it.
                Try
                    RelSecundarias(CodElemento)
                Catch Excp As Exception

                End Try

                ' The dialog is released once all of its values have been read, before
                ' ValidarElemento runs.
                Conduccion2.Dispose()
                Return ValidarElemento(CodElemento)
            End If
            Conduccion2.Dispose()
            Return False
        Catch e As Exception
            ' This is reached by failures in the base loads, in ShowDialog, in the non-quality
            ' updates or in ValidarElemento. Updates already written before the failure remain,
            ' and the message is shown as critical.
            Conduccion2.Dispose()
            MsgBox(e.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Mirrors EditarConduccion2 against Conduccion3, with the same return rules. It also hands the
    ''' dialog the ParamControl list.
    ''' </summary>
    Private Function EditarConduccion3(ByVal CodElemento As Integer) As Boolean

        Try
            Conduccion3.Escenario = AqtData.DameEscElemRow(CodElemento)
            Conduccion3.AccionesElementales = AqtData.DameListaAccElem
            ' ParamControl is the one list supplied here and not in EditarConduccion2.
            Conduccion3.ParamControl = AqtData.DameListaParamControl
            Conduccion3.Acuiferos = AqtData.DameListaAcuiferos

            Conduccion3.Elemento = AqtData.DameConduccionRow(CodElemento)
            Conduccion3.CaudalMaximo = AqtData.DameCaudalMaximoConduccion(CodElemento)
            Conduccion3.CaudalMinimo = AqtData.DameCaudalMinimoConduccion(CodElemento)
            ' Quality data is loaded only when quality modelling is on. Each load failure is
            ' reported and the dialog is still shown.
            If AqtData.praModelarGesCal = True Then
                Try
                    Conduccion3.ListaCurvasModulacion()
                    Dim Tabla As AQTDataSet.MC_DatosGeneralesDataTable
                    Tabla = AqtData.DameDatosGeneralesCalidad
                    ' An empty general-quality table leaves ModelaTemp at 0. Otherwise it takes
                    ' the first row's MetodoTemp.
                    If Tabla.Rows.Count > 0 Then Conduccion3.ModelaTemp = Tabla(0).MetodoTemp Else Conduccion3.ModelaTemp = 0

                    Conduccion3.DatosGenerales = AqtData.CalidadDameDatosGeneralesConducciones(CodElemento)
                    Conduccion3.MC_Temperatura = AqtData.CalidadMCTemperatura(CodElemento, -2)
                    Conduccion3.MC_Oxigeno = AqtData.CalidadDameMCOxigenoDisuelto(CodElemento)
                    ' This depends on the MC_Oxigeno assigned on the line above.
                    Conduccion3.MCDCOxigeno = AqtData.CalidadDGOxigeno(CodElemento, Conduccion3.MC_Oxigeno)
                    Conduccion3.MCContaArbitrarios = AqtData.CalidadDameMCContaArbitrarios(CodElemento)
                    Conduccion3.MCContaminacionDifusa = AqtData.CalidadDameContaminacionDifusa(CodElemento)
                    Conduccion3.Solidos = AqtData.CalidadDameToxicosSolidosSuspendidos(CodElemento)
                    Conduccion3.Toxicos = AqtData.CalidadDameToxicosToxicos(CodElemento)
                    Conduccion3.Contaminantes = AqtData.CalidadDameDatosGeneralesToxicos()
                    Conduccion3.ToxicosInicial = AqtData.CalidadDameConcentracionesToxicos(CodElemento)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                ' Outside quality modelling the "tbCalidad" tab is dropped and the quality
                ' properties stay unassigned.
                Conduccion3.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If


            ' Only an OK result saves. Any other result falls through to disposal and False.
            If Conduccion3.ShowDialog = DialogResult.OK Then
                UpdateEscElem_y_Topologia(Conduccion3.Escenario)
                AqtData.UpdateConduccionRow(Conduccion3.Elemento)
                AqtData.UpdateTauxMensualMedio(Conduccion3.CaudalMaximo)
                AqtData.UpdateTauxMensualMedio(Conduccion3.CaudalMinimo)
                ' Each quality table is written in its own Try, so a failing one does not prevent
                ' the later ones.
                If AqtData.praModelarGesCal = True Then
                    Try
                        AqtData.UpdateCalidadDGConducciones(CodElemento, Conduccion3.DatosGenerales)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadMCTemperatura(Conduccion3.MC_Temperatura)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        ' Oxygen is written with the element code together with both the derived
                        ' general data and the MC list.
                        AqtData.UpdateCalidadOxigeno(CodElemento, Conduccion3.MCDCOxigeno, Conduccion3.MC_Oxigeno)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try

                    Try
                        AqtData.UpdateCalidadMCContaArbitrarios(Conduccion3.MCContaArbitrarios)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadMCContaminacionDifusa(Conduccion3.MCContaminacionDifusa)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadToxicosSolidosSuspendidos(Conduccion3.Solidos)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadToxicosToxicos(Conduccion3.Toxicos)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                    Try
                        AqtData.UpdateCalidadConcentracionesToxicos(Conduccion3.ToxicosInicial)
                    Catch exq As Exception
                        MsgBox(exq.Message)
                    End Try
                End If

                ' Here the dialog is disposed before RelSecundarias, whereas EditarConduccion2
                ' disposes it afterwards. Every value needed from it has already been saved above.
                Conduccion3.Dispose()
                Try
                    ' Failures in RelSecundarias are swallowed silently, so ValidarElemento still
                    ' decides the result.
                    RelSecundarias(CodElemento)
                Catch Excp As Exception

                End Try
                Return ValidarElemento(CodElemento)
            End If
            Conduccion3.Dispose()
            Return False
        Catch e As Exception
            ' A failure in the base loads, dialog display, base updates or validation ends here.
            ' Earlier writes are kept, and the message is shown as critical.
            Conduccion3.Dispose()
            MsgBox(e.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

#End Region
End Class
