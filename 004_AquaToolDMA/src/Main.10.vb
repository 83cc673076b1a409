' Lets the user edit operating rules, view menus, find elements, renumber elements and show
' secondary links on the main form's schematic diagram. Each handler first checks that a model
' database is loaded (AqtData.praBaseDatos is not empty) and otherwise shows the
' errSeleccionarModelo message. Data comes from AqtData, goes into a modal dialog, and comes back
' to AqtData's Update methods only when the user presses OK. After that, AqtData.SinCambios is set
' to False so the model counts as modified. Renumbering and secondary links are also pushed to the
' schematic control chVisor.AxEsquema1, and renumbering saves the schematic file.
Imports System.Data
Imports System.Data.SqlClient
Imports AQTLibDatosEntrada


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Declaración de elementos"

#End Region

    ''' <summary>
    ''' With Nuevo True, builds one new operating rule and opens it in ReglasOperacionEditar;
    ''' otherwise opens every existing rule in ReglasOperacion. Returns the new rule's CodElemento
    ''' only when a new rule is accepted; otherwise returns -1.
    ''' </summary>
    Public Function MostrarIndicadores(ByVal Nuevo As Boolean) As Integer
        Dim Cod As Integer = -1
        Dim NewRowAlarmas As AQTDataSet.IndicAlarmaRow

        If Nuevo Then
            Dim IndicadoresAlarmasAux As AQTDataSet.IndicAlarmaDataTable = AqtData.DameIndicadoresAlarma
            NewRowAlarmas = IndicadoresAlarmasAux.NewIndicAlarmaRow
            ' The maximum is taken only over rows of the current scenario, so codes are numbered
            ' per scenario. Compute returns DBNull when the scenario has no rows, so the first
            ' rule gets 1. If scenario 3 already holds codes 2 and 7, the new row gets 8.
            If IsDBNull(IndicadoresAlarmasAux.Compute("max(CodElemento)", "CodEscenario=" & AqtData.praCodEscenario)) Then
                NewRowAlarmas.CodElemento = 1
            Else
                NewRowAlarmas.CodElemento = IndicadoresAlarmasAux.Compute("max(CodElemento)", "CodEscenario=" & AqtData.praCodEscenario) + 1
            End If
            NewRowAlarmas.CodEscenario = AqtData.praCodEscenario
            NewRowAlarmas.tipoCurva = 1
            NewRowAlarmas.tipoElemento = 12
            NewRowAlarmas.tipoAccion = 1
            NewRowAlarmas.mesesAportacion = 12
            ' The name embeds the code, for example "Regla operación nº 8". The next steps use it
            ' as the filter key to find this row again.
            NewRowAlarmas.gtNombre = "Regla operación nº " & NewRowAlarmas.CodElemento 'Codigo alfanumérico unico. El usuario no lo conoce

            IndicadoresAlarmasAux.AddIndicAlarmaRow(NewRowAlarmas)
            ' Filtering on the generated name leaves the newly added row as DefaultView(0). That
            ' row is the one handed to the editor and later overwritten.
            IndicadoresAlarmasAux.DefaultView.RowFilter = "gtNombre='" & NewRowAlarmas.gtNombre & "'"

            ReglasOperacionEditar.ListaElementos = AqtData.DameListaEmbalsesAportaciones
            ReglasOperacionEditar.ElementosCalculo = AqtData.DameIndicIAEmbalses
            ReglasOperacionEditar.Curvas = AqtData.DameIndicIACoef
            ReglasOperacionEditar.Indicador = IndicadoresAlarmasAux.DefaultView(0).Row

            If ReglasOperacionEditar.ShowDialog = DialogResult.OK Then

                ' Copies every column value from the dialog's Indicador into the filtered row. The
                ' table that gets persisted then holds whatever the dialog ended with.
                IndicadoresAlarmasAux.DefaultView(0).Row.ItemArray = ReglasOperacionEditar.Indicador.ItemArray
                AqtData.SinCambios = False

                ' The rule table, its calculation elements and its curves are saved together, and
                ' only on OK.
                AqtData.UpdateIndicadoresAlarma(IndicadoresAlarmasAux)
                AqtData.UpdateIndicadoresElementos(ReglasOperacionEditar.ElementosCalculo)
                AqtData.UpdateIndicadoresCurvas(ReglasOperacionEditar.Curvas)
                Cod = NewRowAlarmas.CodElemento
            End If
            ' The dialog is disposed on both OK and Cancel. On Cancel, the row added above is not
            ' passed to any Update call here, and Cod stays -1.
            ReglasOperacionEditar.Dispose()
        Else
            ' Editing existing rules passes whole tables to the dialog and saves those same tables
            ' on OK. This path always returns -1.
            ReglasOperacion.Indicadores = AqtData.DameIndicadoresAlarma
            ReglasOperacion.ListaElementos = AqtData.DameListaEmbalsesAportaciones()
            ReglasOperacion.ElementosCalculo = AqtData.DameIndicIAEmbalses
            ReglasOperacion.Curvas = AqtData.DameIndicIACoef

            If ReglasOperacion.ShowDialog = DialogResult.OK Then
                AqtData.SinCambios = False
                AqtData.UpdateIndicadoresAlarma(ReglasOperacion.Indicadores)
                AqtData.UpdateIndicadoresElementos(ReglasOperacion.ElementosCalculo)
                AqtData.UpdateIndicadoresCurvas(ReglasOperacion.Curvas)
            End If
        End If
        Return Cod
    End Function


    Private Sub mnuVer_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuVer.DropDownOpening
        ' With a database loaded, OptiGes results exclude the SimGes and GesCal entries. SimGes
        ' results show GesCal only when praModelarGesCal is set. Without a database, all three
        ' entries are hidden before the message appears.
        If AqtData.praBaseDatos <> "" Then
            If AqtData.praModelarOptiGes Then
                mnuVerResultadosOptiGes.Visible = True
                mnuVerResultadosSimGes.Visible = False
                mnuVerResultadosGesCal.Visible = False

            Else
                mnuVerResultadosSimGes.Visible = True
                mnuVerResultadosOptiGes.Visible = False
                If AqtData.praModelarGesCal Then
                    mnuVerResultadosGesCal.Visible = True
                Else
                    mnuVerResultadosGesCal.Visible = False
                End If
            End If
        Else
            mnuVerResultadosGesCal.Visible = False
            mnuVerResultadosSimGes.Visible = False
            mnuVerResultadosOptiGes.Visible = False
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub ModelosToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModelosToolStripMenuItem.DropDownOpening
        If AqtData.praBaseDatos <> "" Then
            If AqtData.praModelarOptiGes Then
                OptiGesToolStripMenuItem.Visible = True
                SimGesToolStripMenuItem.Visible = False
                ' Unlike the results menu, GesCal here follows praModelarGesCal in both modes.
                ' Without a database, only the message is shown and the items keep their previous
                ' visibility.
                GescalToolStripMenuItem.Visible = AqtData.praModelarGesCal
                SimRiskToolStripMenuItem.Visible = False

            Else
                SimGesToolStripMenuItem.Visible = True
                OptiGesToolStripMenuItem.Visible = False
                GescalToolStripMenuItem.Visible = AqtData.praModelarGesCal
                If AqtData.praModelarSimRisk Then
                    SimRiskToolStripMenuItem.Visible = True
                Else
                    SimRiskToolStripMenuItem.Visible = False
                End If
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Runs on DropDownOpening, not on Click. The assign and unassign items are always set opposite
    ''' to each other: when NumeroPantallaElemento is 0 only unassign is enabled, and otherwise only
    ''' assign is enabled.
    ''' </summary>
    Private Sub mnuNudoFinal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuNudoFinal.DropDownOpening

        If AqtData.praBaseDatos <> "" Then
            If chVisor.AxEsquema1.NumeroPantallaElemento = 0 Then
                mnuAsiganarNudoFinal.Enabled = False
                mnuDesasignarNudoFinal.Enabled = True
            Else
                mnuAsiganarNudoFinal.Enabled = True
                mnuDesasignarNudoFinal.Enabled = False
            End If

        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub mnuBuscarElemento_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuBuscarElemento.Click
        If AqtData.praBaseDatos <> "" Then

            BuscarElemento.TiposElem = AqtData.DameListaTiposElementos
            BuscarElemento.Elementos = AqtData.DameListaElementos
            ' Renumerar False opens the dialog in plain search mode; the renumbering handler below
            ' opens it with True.
            BuscarElemento.Renumerar = False

            If BuscarElemento.ShowDialog = DialogResult.OK Then
                ' The element code chosen in the dialog is selected and centred in the schematic
                ' view.
                chVisor.SeleccionarCentrar(BuscarElemento.CodElem)
            End If

        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    ' ''Esta rutina renumera, y renombra los elementos que se puedan renumerar, es decir, 
    ' ''aquellos que el usuario visualiza como Tipo_X nº Numero_usuario.
    Private Sub RenumerarElementosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RenumerarElementosToolStripMenuItem.Click

        Dim CR As DataRow
        Dim vNumUser(), vCodElementos() As Integer, vNombres() As String
        Dim cont As Integer, NumUsuAnt As Integer = 0
        If AqtData.praBaseDatos <> "" Then
            cont = 0
            NumUsuAnt = 0
            Dim i As Integer = 1
            BuscarElemento.TiposElem = AqtData.DameListaTiposElementos
            BuscarElemento.Elementos = AqtData.DameListaElementosNoNudoFinal
            ' The element list here comes from DameListaElementosNoNudoFinal, not
            ' DameListaElementos.
            BuscarElemento.Renumerar = True
            If BuscarElemento.ShowDialog = DialogResult.OK Then
                For Each CR In BuscarElemento.Elementos.Rows
                    ' Only rows the dialog marked Modified are renamed. A Modified row also has a
                    ' DataRowVersion.Original, which supplies the old NumUser that RenumerarNombre
                    ' compares against. Renaming happens before UpdateEscElem so the stored names
                    ' match the new numbers.
                    If CR.RowState = DataRowState.Modified Then CR("NomElem") = RenumerarNombre(CR("NumUser"), CR("CodTipoElem"), CR("NomElem"), CR("NumUser", DataRowVersion.Original))
                Next
                AqtData.UpdateEscElem(BuscarElemento.Elementos)

                Dim AuxTable As AQTDataSet.TAuxEscElemDataTable
                AuxTable = BuscarElemento.Elementos
                ' The arrays cover every row, not just the modified ones. i starts at 1, so each
                ' row goes to index i - 1.
                ReDim vCodElementos(AuxTable.Count - 1)
                ReDim vNumUser(AuxTable.Count - 1)
                ReDim vNombres(AuxTable.Count - 1)

                For Each CR In AuxTable
                    vNombres(i - 1) = CR("NomElem")
                    vCodElementos(i - 1) = CR("CodElemento")
                    vNumUser(i - 1) = CR("NumUser")
                    i += 1
                Next
                ' Numbers are pushed to the schematic before names, both keyed by the same code
                ' array. The schematic file is then saved, the model is marked as changed, and the
                ' view is repainted.
                chVisor.AxEsquema1.ModificaVarios_NumUser(vCodElementos, vNumUser)
                chVisor.AxEsquema1.ModificaVarios_Nombres(vCodElementos, vNombres)
                chVisor.GuardarArchivo()
                AqtData.SinCambios = False
                chVisor.Repintar()
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds a default-style name only when NomElem still equals the type's pattern with the old
    ''' number NumUser. Any other name is returned unchanged. For example, "Embalse nº 3" with old
    ''' number 3 and new number 5 becomes "Embalse nº 5", but a name the user typed is kept.
    ''' </summary>
    Public Function RenumerarNombre(ByVal Num As Integer, ByVal Tipo As Data.TipoElemento, ByVal NomElem As String, ByVal NumUser As String) As String
        '' Renumera los nombres de los elementos.
        Select Case Tipo
            Case Data.TipoElemento.teNudo
                If NomElem <> "Nudo nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Nudo nº " & Num
                End If
            Case Data.TipoElemento.teAcuiferoDeposito, Data.TipoElemento.teAcuiferoManantial, Data.TipoElemento.teAcuiferoUnicelular, _
                    Data.TipoElemento.teAcuiferoPluricelular, Data.TipoElemento.teAcuifero3niveles, Data.TipoElemento.teAcuiferoRectangularHomogeneo1Rio, _
                    Data.TipoElemento.teAcuiferoRectangular2Rios, Data.TipoElemento.teAcuiferoAutovalores
                If NomElem <> "Acuífero nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Acuífero nº " & Num
                End If
            Case Data.TipoElemento.teAportacionesIntermedias
                If NomElem <> "Aportación nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Aportación nº " & Num
                End If
            Case Data.TipoElemento.teBombeoAdicional
                If NomElem <> "Bombeo nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Bombeo nº " & Num
                End If
            Case Data.TipoElemento.teCentralHidroeléctrica
                If NomElem <> "Central Hidroeléctrica nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Central Hidroeléctrica nº " & Num
                End If
            Case Data.TipoElemento.teConduccion1, Data.TipoElemento.teConduccion2, Data.TipoElemento.teConduccion3, _
                    Data.TipoElemento.teConduccion4, Data.TipoElemento.teConduccion5
                ' Tipo - 50 + 1 is worked out as a number before concatenation, because & binds
                ' more loosely than + and -. An enum value of 52 would give "Conducción tipo3".
                ' There is no space between "tipo" and the digit.
                If NomElem <> "Conducción tipo" & Tipo - 50 + 1 & " nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Conducción tipo" & Tipo - 50 + 1 & " nº " & Num
                End If
            Case Data.TipoElemento.teDemandaConsuntiva
                If NomElem <> "Demanda nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Demanda nº " & Num
                End If
            Case Data.TipoElemento.teEmbalse
                If NomElem <> "Embalse nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Embalse nº " & Num
                End If
            Case Data.TipoElemento.teRecargaArtificial
                If NomElem <> "Recarga nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Recarga nº " & Num
                End If
            Case Data.TipoElemento.teRetorno
                If NomElem <> "Retorno nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Retorno nº " & Num
                End If
            Case Data.TipoElemento.teTomaDemanda
                If NomElem <> "Toma nº " & NumUser Then
                    Return NomElem
                Else
                    Return "Toma nº " & Num
                End If
            ' Types not listed above return an empty string, and the caller writes that result
            ' into NomElem.
            Case Else
                Return ""
        End Select
    End Function


    Private Sub VerRelacionesSecundariasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VerRelacionesSecundariasToolStripMenuItem.Click
        ' -1 asks RelSecundarias for the secondary links of the whole element list.
        RelSecundarias(-1)
    End Sub

    ''' <summary>
    ''' Collects origin-destination code pairs from each element's secondary-link fields and sends
    ''' them to the schematic with ModificaVarios_ConecSec. A positive CodElem limits the rows read
    ''' to the table holding that element's row. -1 reads the full element list. Zero or any other
    ''' negative value sends a single 0-to-0 pair and stops.
    ''' </summary>
    Public Sub RelSecundarias(ByVal CodElem As Integer)
        'Muestra los elementos "secundarios" para los simulacontinuo.
        Dim NewRowEmb As AQTDataSet.EmbalsesRow
        Dim NewRowDem As AQTDataSet.DemandaConsRow
        Dim NewRowToma As AQTDataSet.TomaDemandaRow
        Dim NewRowCH As AQTDataSet.CentralHidroRow
        Dim NewRowCond As AQTDataSet.ConduccionesRow
        Dim NewRow As AQTDataSet.TAuxEscElemRow
        Dim elemClickados As AQTDataSet.TAuxEscElemDataTable
        Dim i As Integer
        Dim Origen As New ArrayList
        Dim Destino As New ArrayList

        i = 0
        Dim vOrigen(), vDestino() As Integer

        Dim Bien As String = ""
        If CodElem > 0 Then
            elemClickados = AqtData.DameEscElemRow(CodElem).Table
        ElseIf CodElem = -1 Then
            elemClickados = AqtData.DameListaElementos()
        Else
            ' The one-element arrays are left at 0 and the flag is passed as True. The result in
            ' Bien is not read afterwards.
            ReDim vDestino(0)
            ReDim vOrigen(0)
            Bien = chVisor.AxEsquema1.ModificaVarios_ConecSec(vDestino, vOrigen, True)
            Exit Sub

        End If

        For Each NewRow In elemClickados
            ' In OptiGes mode, only consumptive demands with a positive OP_ElemRetorno contribute
            ' a pair; every other type is ignored.
            If AqtData.praModelarOptiGes Then
                If NewRow.CodTipoElem = Data.TipoElemento.teDemandaConsuntiva Then
                    NewRowDem = AqtData.DameDemandaRow(NewRow.CodElemento)
                    If NewRowDem.OP_ElemRetorno > 0 Then
                        Origen.Add(NewRow.CodElemento)
                        Destino.Add(NewRowDem.OP_ElemRetorno)
                    End If
                End If
            Else
                ' In the other mode, each listed type adds one pair per link field greater than
                ' zero. Reservoirs and demands can add two pairs each, while intakes, power plants
                ' and conduction types 2 and 3 add at most one.
                Select Case NewRow.CodTipoElem
                    Case Data.TipoElemento.teEmbalse
                        NewRowEmb = AqtData.DameEmbalseRow(NewRow.CodElemento)
                        If NewRowEmb.pCodAcuifInfilt > 0 Then
                            Origen.Add(NewRow.CodElemento)
                            Destino.Add(NewRowEmb.pCodAcuifInfilt)
                        End If
                        If NewRowEmb.pNVertidos > 0 Then
                            Origen.Add(NewRow.CodElemento)
                            Destino.Add(NewRowEmb.pNVertidos)
                        End If
                    Case Data.TipoElemento.teDemandaConsuntiva
                        NewRowDem = AqtData.DameDemandaRow(NewRow.CodElemento)
                        If NewRowDem.pAcuRecarga > 0 Then
                            Origen.Add(NewRow.CodElemento)
                            Destino.Add(NewRowDem.pAcuRecarga)
                        End If
                        If NewRowDem.pAcuBombeo > 0 Then
                            Origen.Add(NewRow.CodElemento)
                            Destino.Add(NewRowDem.pAcuBombeo)
                        End If
                    Case Data.TipoElemento.teTomaDemanda
                        NewRowToma = AqtData.DameTomaRow(NewRow.CodElemento)
                        If NewRowToma.pElemRetorno > 0 Then
                            Origen.Add(NewRow.CodElemento)
                            Destino.Add(NewRowToma.pElemRetorno)
                        End If
                    Case Data.TipoElemento.teCentralHidroeléctrica
                        NewRowCH = AqtData.DameCentralHidroRow(NewRow.CodElemento)
                        If NewRowCH.pCodEmbalsePie > 0 Then
                            Origen.Add(NewRow.CodElemento)
                            Destino.Add(NewRowCH.pCodEmbalsePie)
                        End If
                    Case Data.TipoElemento.teConduccion2, Data.TipoElemento.teConduccion3
                        NewRowCond = AqtData.DameConduccionRow(NewRow.CodElemento)
                        If NewRowCond.pCodAcuifInfilt > 0 Then
                            Origen.Add(NewRow.CodElemento)
                            Destino.Add(NewRowCond.pCodAcuifInfilt)
                        End If
                End Select
            End If
        Next

        ' If a single element has no links, the whole list is shown instead by calling this method
        ' again with -1.
        If CodElem > 0 And Origen.Count = 0 Then
            RelSecundarias(-1)
            Exit Sub
        End If
        ' With no pairs, ReDim(-1) gives empty arrays and the loop does not run. ArrayList items
        ' are Objects and convert to Integer on assignment. The loop relies on i having been set
        ' to 0 at the start.
        ReDim vOrigen(Origen.Count - 1)
        ReDim vDestino(Destino.Count - 1)
        While i <= Origen.Count - 1
            vOrigen(i) = Origen(i)
            vDestino(i) = Destino(i)
            i += 1
        End While
        ' The last argument is False for a single positive element code and True for the full
        ' list.
        Bien = chVisor.AxEsquema1.ModificaVarios_ConecSec(vOrigen, vDestino, IIf(CodElem > 0, False, True))
    End Sub

End Class
