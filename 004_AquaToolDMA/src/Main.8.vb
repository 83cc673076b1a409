' Handles the viewer's requests to create and delete network elements, keeps them in step with the
' project data in AqtData, and links the main form to its child windows. When the viewer reports a
' new element, ch_NuevoElemento picks a New* builder from the numeric type code. Each builder
' follows the same steps: it adds the base element row, adds the rows for that type, then opens
' that type's Editar* dialog. If the dialog returns False, the element is removed from both the
' viewer and the data. Whether AqtData.praModelarOptiGes and praModelarGesCal are set decides
' which types can be created and which extra rows are added.
Imports Microsoft.Win32

Imports AquaToolDMA.Ayuda

Imports AquaTool.ImportarEsquema.General

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Runs when the user draws an element in chVisor. CodElemento is the code shared by the viewer
    ''' element and every data row built for it. NudoOrigen and NudoDestino are its end nodes.
    ''' TipoElemento is the numeric code the viewer assigned, and it selects the builder below.
    ''' </summary>
    Private Sub ch_NuevoElemento(ByVal TipoElemento As Integer, _
                                 ByVal CodElemento As Integer, _
                                 ByVal NombreElemento As String, _
                                 ByVal NudoOrigen As Integer, _
                                 ByVal NudoDestino As Integer, _
                                 ByVal NumUser As Integer) _
                                 Handles chVisor.NuevoElemento

        ' Set before anything else, so the project counts as modified even when the user later
        ' cancels the edit dialog and the element is rolled back.
        AqtData.SinCambios = False
        ' The wait cursor covers the row creation. Each builder resets it to Default before its
        ' modal dialog opens, and the line at the end of this method resets it for branches that
        ' call no builder.
        Cursor = Cursors.WaitCursor
        
        ' Each code creates at most one element. Codes with no matching Case do nothing, and the
        ' element stays in the viewer without data rows.
        Select Case TipoElemento
            ' All these aquifer codes open the same type chooser. What gets built depends on the
            ' choice made in AcuiferosTipos, not on the drawn code. For example, if the user draws
            ' a 112 and picks 115, a one-river rectangular homogeneous aquifer is created.
            Case 110, 111, 112, 113, 115, 116, 117 'Acuifero
                ' With OptiGes modelling on, aquifers cannot be created here: the user is warned
                ' and the just-drawn element is removed from the viewer before any data row
                ' exists.
                If AqtData.praModelarOptiGes Then
                    MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                    chVisor.BorrarElemento(CodElemento)
                Else
                    ' ShowDialog blocks until the chooser closes. TipoAcuifero is read afterwards,
                    ' so its value must be set by the time the dialog returns.
                    AcuiferosTipos.ShowDialog()
                    ' If TipoAcuifero matches none of these cases, no data is created and the
                    ' drawn element is left in the viewer.
                    Select Case AcuiferosTipos.TipoAcuifero
                        Case 110
                            NewAcuiferoManantialDeposito(CodElemento, _
                                                 NombreElemento, _
                                                 NudoOrigen, _
                                                 NudoDestino, _
                                                 NumUser, _
                                                 Data.TipoElemento.teAcuiferoDeposito)
                        ' Code 114 is reachable only through the chooser, because the outer Case
                        ' list does not contain it.
                        Case 114
                            NewAcuifero3Niveles(CodElemento, _
                                                NombreElemento, _
                                                NudoOrigen, _
                                                NudoDestino, _
                                                NumUser, _
                                                Data.TipoElemento.teAcuifero3niveles)
                        ' Codes 113 and 117 share one builder. Only the Data.TipoElemento value
                        ' passed in differs, and the builder hands it on to the rows and the edit
                        ' dialog.
                        Case 113
                            NewAcuiferoPluricelularAutovalores(CodElemento, _
                                                                TipoElemento, _
                                                                NombreElemento, _
                                                                NudoOrigen, _
                                                                NudoDestino, _
                                                                NumUser, _
                                                                Data.TipoElemento.teAcuiferoPluricelular)
                        Case 117
                            NewAcuiferoPluricelularAutovalores(CodElemento, _
                                                                        TipoElemento, _
                                                                        NombreElemento, _
                                                                        NudoOrigen, _
                                                                        NudoDestino, _
                                                                        NumUser, _
                                                                        Data.TipoElemento.teAcuiferoAutovalores)
                        ' Codes 115 and 116 share the rectangular builder and differ only in the
                        ' one-river and two-river TipoElemento values.
                        Case 115
                            NewAcuiferoRectangularHomogeneo(CodElemento, _
                                                                        TipoElemento, _
                                                                        NombreElemento, _
                                                                        NudoOrigen, _
                                                                        NudoDestino, _
                                                                        NumUser, _
                                                                        Data.TipoElemento.teAcuiferoRectangularHomogeneo1Rio)
                        Case 116
                            NewAcuiferoRectangularHomogeneo(CodElemento, _
                                                                        TipoElemento, _
                                                                        NombreElemento, _
                                                                        NudoOrigen, _
                                                                        NudoDestino, _
                                                                        NumUser, _
                                                                        Data.TipoElemento.teAcuiferoRectangular2Rios)
                        ' The unicelular builder takes no TipoElemento enum, because it writes the
                        ' literal 112 into its rows itself.
                        Case 112
                            NewAcuiferoUnicelular(CodElemento, _
                                                  TipoElemento, _
                                                  NombreElemento, _
                                                  NudoOrigen, _
                                                  NudoDestino, _
                                                  NumUser)
                        Case 111
                            NewAcuiferoManantialDeposito(CodElemento, _
                                                NombreElemento, _
                                                NudoOrigen, _
                                                NudoDestino, _
                                                NumUser, _
                                                Data.TipoElemento.teAcuiferoManantial)
                    End Select
                End If
            Case 21 'Aguas superficiales
            ' Intermediate inflow, code 20, is created regardless of the OptiGes or GesCal flags.
            Case 20
                NewAportacionIntermedia(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
            Case 11 'Aguas subterraneas

            ' Pumping, hydro plant and recharge all follow the aquifer rule: they are refused and
            ' erased from the viewer when OptiGes modelling is on.
            Case 60 'Bombeo
                If AqtData.praModelarOptiGes Then
                    MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                    chVisor.BorrarElemento(CodElemento)
                Else
                    NewBombeoAdicional(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
                End If
            Case 80 'Central hidroelectrica
                If AqtData.praModelarOptiGes Then
                    MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                    chVisor.BorrarElemento(CodElemento)
                Else
                    NewCentralHidroelectrica(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
                End If
            Case 50 'Conduccion 1
                NewConduccion1(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
            Case 51 'Conduccion 2
                ' Under OptiGes, conduction types 2 and 3 become type 1. For example, a drawn code
                ' 52 calls NewConduccion1 with 50, so the base row is stored as 50, and a
                ' cancelled dialog also deletes it as type 50.
                If Not AqtData.praModelarOptiGes Then
                    NewConduccion2(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
                Else
                    NewConduccion1(CodElemento, 50, NombreElemento, NudoOrigen, NudoDestino, NumUser)
                End If
            Case 52 'Conduccion 3
                If Not AqtData.praModelarOptiGes Then
                    NewConduccion3(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
                Else
                    NewConduccion1(CodElemento, 50, NombreElemento, NudoOrigen, NudoDestino, NumUser)
                End If
            Case 53 'Conduccion 4
                MsgBox("En fase de implementación", MsgBoxStyle.Information)
                chVisor.BorrarElemento(CodElemento)
            Case 54 'Conduccion 5
                MsgBox("En fase de implementación", MsgBoxStyle.Information)
                chVisor.BorrarElemento(CodElemento)
            ' Demand, reservoir, node, return and intake are always built, whatever the modelling
            ' flags.
            Case 30 'Demanda
                NewDemandaConsuntiva(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
            Case 12 'Embalses
                NewEmbalse(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
            Case 10 ' Nudos
                NewNudo(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
            Case 70 ' Recarga
                If AqtData.praModelarOptiGes Then
                    MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                    chVisor.BorrarElemento(CodElemento)
                Else
                    NewRecarga(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
                End If
            Case 90
                NewRetorno(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
            Case 40 'Toma 
                NewTomaDemanda(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
        End Select

        ' Restores the cursor for branches that open no builder, such as the refused or empty
        ' cases.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds either a deposit or a spring aquifer from one routine. Tipo selects the single extra
    ''' row: recharge for teAcuiferoDeposito, gauged flow for teAcuiferoManantial. Every other row
    ''' is the same for both.
    ''' </summary>
    Private Sub NewAcuiferoManantialDeposito(ByVal CodElemento As Integer, _
                                            ByVal NombreElemento As String, _
                                            ByVal NudoOrigen As Integer, _
                                            ByVal NudoDestino As Integer, _
                                            ByVal NumUser As Integer, _
                                            ByVal Tipo As Data.TipoElemento)

        ' The base element row is added first, under CodElemento. Every type row below is keyed by
        ' the same code, and BorraElemento removes them by that code if the user cancels.
        AqtData.NewEscElemRow(CodElemento, Tipo, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewAcuiferoRow(CodElemento)

        ' Any other Tipo passed here gets neither the recharge row nor the gauged-flow row.
        If Tipo = Data.TipoElemento.teAcuiferoDeposito Then
            AqtData.NewAcuiferoRecarga(CodElemento)
        ElseIf Tipo = Data.TipoElemento.teAcuiferoManantial Then
            AqtData.NewAcuiferoCaudalAforado(CodElemento)
        End If

        'Acciones elementales
        AqtData.NewAcuiferoAccionesElementalesRow(CodElemento, Tipo)

        'Parametros de control
        AqtData.NewAcuiferoParamentrosControlRow(CodElemento, Tipo)

        'Condicion inicial de acuífero y tablas dependientes
        AqtData.NewMC_CondInicialRowsA(CodElemento, -1)

        'Concentraciones
        AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)

        ' Resets the cursor so the modal editor is not shown with the wait cursor that
        ' ch_NuevoElemento set.
        Cursor = Cursors.Default

        ' A False result from the editor is treated as cancel: the element leaves the viewer
        ' first, then its rows are deleted using the same Tipo they were created with.
        If Not EditarAcuifero4(CodElemento, Tipo) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, Tipo)
        End If

    End Sub

    ''' <summary>
    ''' Builds a three-level aquifer. Besides the common aquifer rows, it always adds a recharge row
    ''' and an evaporation coefficient row, then edits the element with EditarAcuifero11.
    ''' </summary>
    Private Sub NewAcuifero3Niveles(ByVal CodElemento As Integer, _
                                    ByVal NombreElemento As String, _
                                    ByVal NudoOrigen As Integer, _
                                    ByVal NudoDestino As Integer, _
                                    ByVal NumUser As Integer, _
                                    ByVal Tipo As Data.TipoElemento)

        AqtData.NewEscElemRow(CodElemento, Tipo, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewAcuiferoRow(CodElemento)
        ' Unlike the deposit/spring builder, the recharge row here does not depend on Tipo. The
        ' evaporation row is added only by this aquifer builder.
        AqtData.NewAcuiferoRecarga(CodElemento)

        AqtData.NewAcuiferoAlfaEvaporacion(CodElemento)

        'Acciones elementales
        AqtData.NewAcuiferoAccionesElementalesRow(CodElemento, Tipo)

        'Parametros de control
        AqtData.NewAcuiferoParamentrosControlRow(CodElemento, Tipo)

        'Condicion inicial de acuífero y tablas dependientes
        AqtData.NewMC_CondInicialRowsA(CodElemento, -1)

        'Concentraciones
        AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)

        Cursor = Cursors.Default

        If Not EditarAcuifero11(CodElemento, Tipo) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, Tipo)
        End If

    End Sub

    ''' <summary>
    ''' Builds the multicell and eigenvalue aquifers. Only the common aquifer rows are added, with
    ''' Tipo deciding how the elementary actions and control parameters are set up.
    ''' </summary>
    Private Sub NewAcuiferoPluricelularAutovalores(ByVal CodElemento As Integer, _
                                                    ByVal TipoElemento As Integer, _
                                                    ByVal NombreElemento As String, _
                                                    ByVal NudoOrigen As Integer, _
                                                    ByVal NudoDestino As Integer, _
                                                    ByVal NumUser As Integer, _
                                                    ByVal Tipo As Data.TipoElemento)
        'Acuífero Pluricelular Optimizacion

        AqtData.NewEscElemRow(CodElemento, Tipo, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        ' Receives the same CodElemento as the base row added just before it, so both can be found
        ' and deleted together.
        AqtData.NewAcuiferoRow(CodElemento)

        'Acciones elementales
        AqtData.NewAcuiferoAccionesElementalesRow(CodElemento, Tipo)

        'Parametros de control
        AqtData.NewAcuiferoParamentrosControlRow(CodElemento, Tipo)

        'Condicion inicial de acuífero y tablas dependientes
        AqtData.NewMC_CondInicialRowsA(CodElemento, -1)

        'Concentraciones
        AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)

        Cursor = Cursors.Default

        ' Rollback here passes the integer TipoElemento from the viewer, not the Tipo enum used
        ' when the rows were created.
        If Not EditarAcuifero7(CodElemento, Tipo) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds the rectangular aquifer variants. It adds a state-vector row in place of the
    ''' elementary-actions row that the other aquifer builders create.
    ''' </summary>
    Private Sub NewAcuiferoRectangularHomogeneo(ByVal CodElemento As Integer, _
                                                ByVal TipoElemento As Integer, _
                                                ByVal NombreElemento As String, _
                                                ByVal NudoOrigen As Integer, _
                                                ByVal NudoDestino As Integer, _
                                                ByVal NumUser As Integer, _
                                                ByVal Tipo As Data.TipoElemento) ' optimizacion

        AqtData.NewEscElemRow(CodElemento, Tipo, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewAcuiferoRow(CodElemento)
        ' The state-vector row receives Tipo, so the one-river and two-river variants can set it
        ' up differently.
        AqtData.NewAcuiferoVectorEstado(CodElemento, Tipo)

        'Parametros de control
        AqtData.NewAcuiferoParamentrosControlRow(CodElemento, Tipo)

        'Condicion inicial de acuífero y tablas dependientes
        AqtData.NewMC_CondInicialRowsA(CodElemento, -1)

        'Concentraciones
        AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)

        Cursor = Cursors.Default

        If Not EditarAcuifero8(CodElemento, Tipo) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a single-cell aquifer. The base row, elementary actions and control parameters all
    ''' get the literal type 112, whatever TipoElemento was drawn.
    ''' </summary>
    Private Sub NewAcuiferoUnicelular(ByVal CodElemento As Integer, _
                                        ByVal TipoElemento As Integer, _
                                        ByVal NombreElemento As String, _
                                        ByVal NudoOrigen As Integer, _
                                        ByVal NudoDestino As Integer, _
                                        ByVal NumUser As Integer)

        'Acuífero Unicelular

        AqtData.NewEscElemRow(CodElemento, 112, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewAcuiferoRow(CodElemento)

        'Acciones elementales
        AqtData.NewAcuiferoAccionesElementalesRow(CodElemento, 112)

        'Parametros de control
        AqtData.NewAcuiferoParamentrosControlRow(CodElemento, 112)

        'Condicion inicial de acuífero y tablas dependientes
        AqtData.NewMC_CondInicialRowsA(CodElemento, -1)

        'Concentraciones
        AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)

        Cursor = Cursors.Default

        ' EditarAcuifero1 takes only the code. On cancel, deletion uses TipoElemento as drawn,
        ' which can differ from the 112 stored in the rows.
        If Not EditarAcuifero1(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds an intermediate inflow: the base row, an inflow row and a linked file row, then opens
    ''' EditarAportacion.
    ''' </summary>
    Private Sub NewAportacionIntermedia(ByVal CodElemento As Integer, _
                                        ByVal TipoElemento As Integer, _
                                        ByVal NombreElemento As String, _
                                        ByVal NudoOrigen As Integer, _
                                        ByVal NudoDestino As Integer, _
                                        ByVal NumUser As Integer)
        'Aportacion

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewAportacionRow(CodElemento)
        AqtData.NewAportacionArchivoRow(CodElemento)

        Cursor = Cursors.Default

        If Not EditarAportacion(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds an additional pumping element whose pumping row is linked to the origin node of the
    ''' drawn link.
    ''' </summary>
    Private Sub NewBombeoAdicional(ByVal CodElemento As Integer, _
                                    ByVal TipoElemento As Integer, _
                                    ByVal NombreElemento As String, _
                                    ByVal NudoOrigen As Integer, _
                                    ByVal NudoDestino As Integer, _
                                    ByVal NumUser As Integer)
        'Bombeo
        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        ' NudoOrigen is passed so the pumping row records the node at the start of the link, not
        ' its end.
        AqtData.NewBombeoRow(CodElemento, NudoOrigen)

        Cursor = Cursors.Default

        If Not EditarBombeoAdicional(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a hydroelectric plant with its plant row and a target-flow row, then opens
    ''' EditarCentralHidro.
    ''' </summary>
    Private Sub NewCentralHidroelectrica(ByVal CodElemento As Integer, _
                                            ByVal TipoElemento As Integer, _
                                            ByVal NombreElemento As String, _
                                            ByVal NudoOrigen As Integer, _
                                            ByVal NudoDestino As Integer, _
                                            ByVal NumUser As Integer)
        'Central Hidroelectrica

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewCentralHidroRow(CodElemento)

        AqtData.NewCentralCaudalObjetivo(CodElemento)


        Cursor = Cursors.Default

        If Not EditarCentralHidro(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a type-1 conduction, and also serves type-2 and type-3 drawings when OptiGes is on.
    ''' The rows it adds depend on both modelling flags.
    ''' </summary>
    Private Sub NewConduccion1(ByVal CodElemento As Integer, _
                                ByVal TipoElemento As Integer, _
                                ByVal NombreElemento As String, _
                                ByVal NudoOrigen As Integer, _
                                ByVal NudoDestino As Integer, _
                                ByVal NumUser As Integer)
        'Conduccion 1

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        ' Maximum and minimum flow rows follow the conduction row, all under the same CodElemento.
        AqtData.NewConduccionRow(CodElemento)

        AqtData.NewConduccionCaudalMaximo(CodElemento)
        AqtData.NewConduccionCaudalMinimo(CodElemento)

        'Masas de agua
        AqtData.NewConduccionMC_DGRow(CodElemento)
        AqtData.NewMC_OxigenoDisueltoRow(CodElemento)
        AqtData.NewMC_TemperaturaRow(CodElemento, False)
        AqtData.NewMC_ContaminacionDifusaRowsA(CodElemento, -1)
        ' Contaminant, concentration, suspended-solid and toxic rows exist only when GesCal
        ' quality modelling is on. Dissolved oxygen, temperature and diffuse pollution rows are
        ' created either way.
        If AqtData.praModelarGesCal Then
            AqtData.NewMC_ContaminantesArbitrariosRowsB(CodElemento, -1)

            'Concentraciones
            AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)
            AqtData.NewMCTX_SolidosSuspRows(CodElemento)
            AqtData.NewMCTX_ToxicosRows(CodElemento, -1)
        End If

        ' A cost-per-stretch row is added only under OptiGes. Types 2 and 3 never receive it,
        ' because under OptiGes they are routed here instead.
        If AqtData.praModelarOptiGes Then
            AqtData.NewConduccionCosteTramo(CodElemento)
        End If

        Cursor = Cursors.Default

        ' On cancel, deletion uses the TipoElemento this method was given, which is 50 when a type
        ' 2 or 3 was redirected here.
        If Not EditarConduccion1(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a type-2 conduction with the same rows as type 1, minus the OptiGes cost row. This
    ''' builder is reached only when OptiGes is off.
    ''' </summary>
    Private Sub NewConduccion2(ByVal CodElemento As Integer, _
                                ByVal TipoElemento As Integer, _
                                ByVal NombreElemento As String, _
                                ByVal NudoOrigen As Integer, _
                                ByVal NudoDestino As Integer, _
                                ByVal NumUser As Integer)
        'Conduccion 2

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewConduccionRow(CodElemento)

        AqtData.NewConduccionCaudalMaximo(CodElemento)
        AqtData.NewConduccionCaudalMinimo(CodElemento)

        'Masas de agua
        AqtData.NewConduccionMC_DGRow(CodElemento)
        AqtData.NewMC_OxigenoDisueltoRow(CodElemento)
        AqtData.NewMC_TemperaturaRow(CodElemento, False)
        AqtData.NewMC_ContaminacionDifusaRowsA(CodElemento, -1)
        ' The same GesCal rule as in NewConduccion1: quality and toxic rows are added only when
        ' GesCal modelling is on.
        If AqtData.praModelarGesCal Then
            AqtData.NewMC_ContaminantesArbitrariosRowsB(CodElemento, -1)

            'Concentraciones
            AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)
            AqtData.NewMCTX_SolidosSuspRows(CodElemento)
            AqtData.NewMCTX_ToxicosRows(CodElemento, -1)
        End If

        Cursor = Cursors.Default

        If Not EditarConduccion2(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a type-3 conduction. Its row set matches type 2, and it is reached only with OptiGes
    ''' off. The two differ only in the edit dialog they open.
    ''' </summary>
    Private Sub NewConduccion3(ByVal CodElemento As Integer, _
                                ByVal TipoElemento As Integer, _
                                ByVal NombreElemento As String, _
                                ByVal NudoOrigen As Integer, _
                                ByVal NudoDestino As Integer, _
                                ByVal NumUser As Integer)
        'Conduccion 3

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewConduccionRow(CodElemento)

        AqtData.NewConduccionCaudalMaximo(CodElemento)
        AqtData.NewConduccionCaudalMinimo(CodElemento)

        'Masas de agua
        AqtData.NewConduccionMC_DGRow(CodElemento)
        AqtData.NewMC_OxigenoDisueltoRow(CodElemento)
        AqtData.NewMC_TemperaturaRow(CodElemento, False)
        AqtData.NewMC_ContaminacionDifusaRowsA(CodElemento, -1)
        ' The quality rows again depend on praModelarGesCal.
        If AqtData.praModelarGesCal Then
            AqtData.NewMC_ContaminantesArbitrariosRowsB(CodElemento, -1)

            'Concentraciones
            AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)
            AqtData.NewMCTX_SolidosSuspRows(CodElemento)
            AqtData.NewMCTX_ToxicosRows(CodElemento, -1)
        End If

        Cursor = Cursors.Default

        If Not EditarConduccion3(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a consumptive demand: a demand row plus a total-demand row, then opens EditarDemanda.
    ''' </summary>
    Private Sub NewDemandaConsuntiva(ByVal CodElemento As Integer, _
                                        ByVal TipoElemento As Integer, _
                                        ByVal NombreElemento As String, _
                                        ByVal NudoOrigen As Integer, _
                                        ByVal NudoDestino As Integer, _
                                        ByVal NumUser As Integer)
        'Demanda

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        AqtData.NewDemandaRow(CodElemento)
        AqtData.NewDemandaTotal(CodElemento)

        Cursor = Cursors.Default

        If Not EditarDemanda(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a reservoir. It adds more rows than any other builder: volume limits and target,
    ''' geometry, evaporation rate, quality data, initial conditions and, under GesCal, contaminant
    ''' and concentration rows.
    ''' </summary>
    Private Sub NewEmbalse(ByVal CodElemento As Integer, _
                            ByVal TipoElemento As Integer, _
                            ByVal NombreElemento As String, _
                            ByVal NudoOrigen As Integer, _
                            ByVal NudoDestino As Integer, _
                            ByVal NumUser As Integer)
        'Embalse

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        ' Maximum, minimum and target volume rows are created after the reservoir row that shares
        ' their code.
        AqtData.NewEmbalseRow(CodElemento)

        AqtData.NewEmbalseVolumenMaximo(CodElemento)
        AqtData.NewEmbalseVolumenMinimo(CodElemento)
        AqtData.NewEmbalseVolumenObjetivo(CodElemento)
        AqtData.NewEmbalseGeometria(CodElemento)
        AqtData.NewEmbalseTasaEvaporacion(CodElemento)
        AqtData.NewEmbalsesMC_DGRow(CodElemento)
        AqtData.NewMC_OxigenoDisueltoRow(CodElemento)
        AqtData.NewMC_TemperaturaRow(CodElemento, False)
        ' The temperature routine is called twice, once with False and once with True, so the
        ' reservoir gets both variants. Conductions get only the False one.
        AqtData.NewMC_TemperaturaRow(CodElemento, True)
        AqtData.NewMC_CondInicialRowsA(CodElemento, -1)
        AqtData.NewMC_ContaminacionDifusaRowsA(CodElemento, -1)
        ' Contaminant, concentration, solid and toxic rows are added only when GesCal is on.
        If AqtData.praModelarGesCal Then
            AqtData.NewMC_ContaminantesArbitrariosRowsB(CodElemento, -1)

            'Concentraciones
            AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)
            AqtData.NewMCTX_SolidosSuspRows(CodElemento)
            AqtData.NewMCTX_ToxicosRows(CodElemento, -1)
        End If

        Cursor = Cursors.Default

        If Not EditarEmbalse(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' A node needs only the base element row. Everything else is entered in EditarNudo.
    ''' </summary>
    Private Sub NewNudo(ByVal CodElemento As Integer, _
                        ByVal TipoElemento As Integer, _
                        ByVal NombreElemento As String, _
                        ByVal NudoOrigen As Integer, _
                        ByVal NudoDestino As Integer, _
                        ByVal NumUser As Integer)
        ' Nudo
        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        Cursor = Cursors.Default
        ' Cancel removes the viewer element and the single base row.
        If Not EditarNudo(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If

    End Sub

    ''' <summary>
    ''' Builds a return flow whose return row is tied to the destination node, plus treatment and
    ''' concentration rows.
    ''' </summary>
    Private Sub NewRetorno(ByVal CodElemento As Integer, _
                            ByVal TipoElemento As Integer, _
                            ByVal NombreElemento As String, _
                            ByVal NudoOrigen As Integer, _
                            ByVal NudoDestino As Integer, _
                            ByVal NumUser As Integer)
        'Retorno

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)
        ' NudoDestino is passed, so the return row records the node at the end of the drawn link.
        AqtData.NewRetornoRow(CodElemento, NudoDestino)

        'Masas de agua
        AqtData.NewMC_DepuracionRowsA(CodElemento, -1)

        'Concentraciones
        AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)

        Cursor = Cursors.Default

        If Not EditarRetorno(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds an artificial recharge whose row is tied to the destination node of the drawn link.
    ''' </summary>
    Private Sub NewRecarga(ByVal CodElemento As Integer, _
                            ByVal TipoElemento As Integer, _
                            ByVal NombreElemento As String, _
                            ByVal NudoOrigen As Integer, _
                            ByVal NudoDestino As Integer, _
                            ByVal NumUser As Integer)
        'Recarga

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        ' Only the destination node is stored here. The origin node is kept only in the base
        ' element row.
        AqtData.NewRecargaRow(CodElemento, NudoDestino)

        Cursor = Cursors.Default

        If Not EditarRecargaArtificial(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Builds a demand intake: an intake row, a monthly peak row, treatment rows and concentration
    ''' rows, then opens EditarTomaDemanda.
    ''' </summary>
    Private Sub NewTomaDemanda(ByVal CodElemento As Integer, _
                                ByVal TipoElemento As Integer, _
                                ByVal NombreElemento As String, _
                                ByVal NudoOrigen As Integer, _
                                ByVal NudoDestino As Integer, _
                                ByVal NumUser As Integer)
        'Toma

        AqtData.NewEscElemRow(CodElemento, TipoElemento, NombreElemento, NudoOrigen, NudoDestino, NumUser)

        ' The monthly peak row needs the intake row that shares its code, so it comes after it.
        AqtData.NewTomaRow(CodElemento)

        AqtData.NewTomaPuntaMensual(CodElemento)

        'Masas de agua
        AqtData.NewMC_DepuracionRowsA(CodElemento, -1)

        'Concentraciones
        AqtData.NewMCTX_ConcentracionesRows(CodElemento, -1)

        Cursor = Cursors.Default

        If Not EditarTomaDemanda(CodElemento) Then
            chVisor.BorrarElemento(CodElemento)
            AqtData.BorraElemento(CodElemento, TipoElemento)
        End If
    End Sub

    ''' <summary>
    ''' Runs when the user deletes an element in the viewer. The data rows are removed and secondary
    ''' relations refreshed before the element is erased from the viewer.
    ''' </summary>
    Private Sub chVisor_PeticionBorrado(ByVal CodElemento As Integer, _
                                        ByVal TipoElemento As Integer) _
                                        Handles chVisor.PeticionBorrado
        AqtData.SinCambios = False

        ' Deletes by the type code the viewer reports, so a type mismatch would leave rows behind.
        AqtData.BorraElemento(CodElemento, TipoElemento)
        RelSecundarias(-1)
        chVisor.BorrarElemento(CodElemento)
    End Sub

    ''' <summary>
    ''' When the viewer window closes, the project is closed, the layers window is closed too, and
    ''' this form's reference to the viewer is cleared.
    ''' </summary>
    Private Sub chVisor_FormClosing() Handles chVisor.CerrandoForm

        ' Any error in the following steps is skipped, so the window closing and the clearing of
        ' chVisor still happen if closing the project or the layers window fails.
        On Error Resume Next
        AqtData.CerrarProyecto(MsgBoxStyle.YesNo)

        chMasas.Close()


        ' Clearing the field lets later code detect that the viewer has gone.
        chVisor = Nothing
    End Sub


    ''' <summary>
    ''' Mirrors the viewer handler: closing the layers window closes the project and the viewer,
    ''' with errors skipped, and then clears chMasas.
    ''' </summary>
    Private Sub chMasas_FormClosing() Handles chMasas.CerrandoForm
        On Error Resume Next
        AqtData.CerrarProyecto(MsgBoxStyle.YesNo)
        chVisor.Close()

        chMasas = Nothing
    End Sub

    ''' <summary>
    ''' Opens the GIS-to-SimGes window over a maximised layers window. A project file must already
    ''' be open.
    ''' </summary>
    Private Sub GisSimGesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GisSimGesToolStripMenuItem.Click
        ' An empty m_FileName is treated as no project open, and the user gets an error instead of
        ' the window.
        If m_FileName = "" Then
            MsgBox(My.Resources.errElProyectoNoEstaAberto, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Opening this tool marks the project as modified, even if nothing is changed afterwards.
        AqtData.SinCambios = False

        chMasas.WindowState = FormWindowState.Maximized
        chMasas.Select()

        ' Reuses the existing Gis2Simges window while it is still created. A window that was never
        ' made, or whose Created flag has dropped after closing, is replaced by a new instance
        ' before Show.
        If chGis2Simges Is Nothing Then
            chGis2Simges = New Gis2Simges
            chGis2Simges.Show(Me)
        ElseIf chGis2Simges.Created = False Then
            chGis2Simges = New Gis2Simges
            chGis2Simges.Show(Me)
        Else
            chGis2Simges.Show(Me)
        End If

    End Sub

    ''' <summary>
    ''' Runs when a feature is chosen in the GIS window. It finds the matching rows in that layer's
    ''' attribute table and highlights them in the layers window.
    ''' </summary>
    Private Sub chGis2Simges_SelecElemGis1(ByVal Capa As String, ByVal CampoID As String) Handles chGis2Simges.SelecElemGis
        Dim RowsFirstTable As Array
        ' The layer table comes from htDBFCapas by layer name. Single quotes in CampoID are
        ' doubled, so a value such as O'Brien becomes O''Brien and stays one literal in the
        ' DataTable.Select filter.
        RowsFirstTable = CType(AqtData.htDBFCapas.Item(Capa), DataTable).Select("CampoID='" & Replace(CampoID, "'", "''") & "'")
        chMasas.SelecElems(Capa, RowsFirstTable)
    End Sub

    ''' <summary>
    ''' Switches between card view and chart view. After each click, the button text names the mode
    ''' VerFichas now selects: btnGrafico with False, btnFicha with True.
    ''' </summary>
    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' The current mode is read from the button text, so the resource strings btnFicha and
        ' btnGrafico must differ for the toggle to work.
        If btnFicha.Text = My.Resources.btnFicha Then
            btnFicha.Text = My.Resources.btnGrafico
            VerFichas = False
        Else
            btnFicha.Text = My.Resources.btnFicha
            VerFichas = True
        End If
    End Sub

End Class
