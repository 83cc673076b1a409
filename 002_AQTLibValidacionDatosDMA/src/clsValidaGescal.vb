Option Strict Off
Option Explicit On

Imports AQTLibValidacionDatosDMA.clsManejaXML

''' <summary>
''' Validates one scenario's water-quality data element by element. All messages build up in
''' msMsgErr for the whole life of the object, and Escenario returns that text.
''' </summary>
Friend Class clsValidaGescal

    'local variable(s) to hold property value(s)
    Private mCL As ClaseLectura 'objeto local de la clase de conexión a la base de datos
    ''' <summary>
    ''' Holds the highest severity recorded by this instance. RevisaError only ever raises it.
    ''' </summary>
    Friend pInfoErr As TipoResultadoRevision 'información sobre el tipo de error localizado.
    ''' <summary>
    ''' This is never cleared inside the class, so it gathers the messages of every element
    ''' checked and of the inflow check.
    ''' </summary>
    Private msMsgErr As String 'Mensaje con el tipo y una descripción de los errores localizados
    ''' <summary>
    ''' Every message line is prefixed with this name, so it must be set before the checks that
    ''' call RevisaError.
    ''' </summary>
    Private msElem As String = ""
    Private mCF As New clsFunciones
    Private mModTemper As Boolean
    Private mModOD As Boolean
    Private mModNitrogeno As Boolean
    Private mModFito As Boolean
    ''' <summary>
    ''' Read as a count. Any value above zero turns on the first-order contaminant checks.
    ''' </summary>
    Private mModContArbitrarios As Integer

    ''' <summary>
    ''' Dispatches on CodTipoElem. Codes not listed run no checks and return an empty string.
    ''' Intakes (40) and drinking-water intakes (90) share the same checks.
    ''' </summary>
    Friend Function Elemento(ByVal gfCodSig As Integer, ByVal adrElem As DataRow) As String
        Dim sReturn As String 'variable de función
        '**** parámetros de entrada ****
        'gfCodSig --> identificador del elemento
        'adrElem --> Registro de la tabla ElemRedes (se usa el campo NomElem y el campo
        'CodTipoElem)
        '***** fin parámetros de entrada ****

        sReturn = "" 'código de retorno del function

        'Todos los datos que se comprueban en este function se usaran en Gescal. Si se
        'usaran en Otras aplicaciones se comprobarían en el function LlamadaOtros

        Select Case adrElem("CodTipoElem")
            Case 12 'Embalses
                sReturn = Embalses(gfCodSig)
            Case 40 'toma superficial
                sReturn = Tomas_y_Ret(gfCodSig)
            Case 50 To 54 'Conducciones
                sReturn = COnducciones(gfCodSig)
            Case 90 ' toma superficial de agua potable
                sReturn = Tomas_y_Ret(gfCodSig)
            Case 110 To 117
                sReturn = CondIni_Acuif(gfCodSig)
        End Select

        Elemento = sReturn
    End Function

    ''' <summary>
    ''' Runs every element row and then the inflow file. The text each Elemento call returns is
    ''' discarded, and the result is the accumulated msMsgErr.
    ''' </summary>
    Friend Function Escenario(ByVal adtElem As DataTable) As String
        Dim sReturn As String = "" 'Devuelve el texto completo de los Mensajes de error localizados (o cadena vacía en caso de tudo-bem)
        Dim adrElem As DataRow

        For Each adrElem In adtElem.Rows
            'msElem almacena el nombre del elemento que se esta comprobando.
            msElem = adrElem.Item("NomElem")

            'Cada vez que es llamada esta función, Revisa un elemento del Escenario
            Elemento(adrElem.Item("CodElemento"), adrElem)
        Next adrElem

        'se comprueba la tabla de aportaciones
        msElem = MSG(605)
        ' The inflow check returns False only when an exception was caught. Fatal errors it
        ' records itself still leave it returning True.
        If Not RevisaAportaciones Then
            RevisaError(TipoResultadoRevision.ErroresFatales, 602)
        End If

        Escenario = msMsgErr
    End Function

    ''' <summary>
    ''' The model flags are read once here and steer which tables the element checks read. A
    ''' null flag field fails the conversion and throws.
    ''' </summary>
    Friend Sub New(ByRef aClaseLectura As ClaseLectura, ByVal aDR1 As DataRow)
        mCL = aClaseLectura
        mModTemper = aDR1("ModTemper")
        mModOD = aDR1("ModOD")
        mModNitrogeno = aDR1("ModNitrogeno")
        mModFito = aDR1("ModFito")
        mModContArbitrarios = aDR1("ModContArbitrarios")
    End Sub


    ''' <summary>
    ''' Checks the output concentration of each contaminant row read from MC_Depuracion for this
    ''' element.
    ''' </summary>
    Private Function Tomas_y_Ret(ByVal agfCodSIG As Integer) As String
        Dim mlConcSalida As Double
        Dim nTpC As Integer 'TipoContam
        Dim nTpReaccion As Integer 'tipo de reacción aplicada
        Dim nRes As Integer 'cadena de retorno de números
        Dim miInd As Integer
        Dim lquecodigo As String
        Dim quererev As Boolean
        Dim miRegeneraciones As Short
        Dim mlIntNitri As Double


        Dim mdtMC_Agua_Superficial As DataTable
        Dim mdrMC_Agua_Superficial As DataRow


        mdtMC_Agua_Superficial = LeerTablaOrigen("MC_Depuracion", agfCodSIG, "TipoContam")


        ' An empty table runs no checks.
        For miInd = 0 To mdtMC_Agua_Superficial.Rows.Count - 1
            mdrMC_Agua_Superficial = mdtMC_Agua_Superficial.Rows(miInd)
            mlConcSalida = Val(mdrMC_Agua_Superficial("ConcSalida"))
            nTpC = CInt(Val(mdrMC_Agua_Superficial("TipoContam")))


            'Salinidad
            If (Val(mdrMC_Agua_Superficial("concSalida")) < 0 And (Val(mdrMC_Agua_Superficial("concSalida")) <> -1)) Then RevisaError(TipoResultadoRevision.ErroresFatales, 511)

        Next miInd

        ' Returns a header with the element code followed by the messages when there are any,
        ' and an empty string otherwise.
        If Len(msMsgErr) > 0 Then
            Tomas_y_Ret = My.Resources.e11 & agfCodSIG & vbCrLf & "----------" & vbCrLf & msMsgErr
        Else
            Tomas_y_Ret = ""
        End If
    End Function

    ''' <summary>
    ''' Initial aquifer loads must lie in the range 0 to 100000 inclusive. Values outside it are
    ''' fatal.
    ''' </summary>
    Private Function CondIni_Acuif(ByVal agfCodSIG As Integer) As String
        Dim miContador As Integer
        Dim miInd As Integer
        Dim mdtMC_OD As DataTable
        Dim mdtMC_CondInicial As DataTable
        Dim mdrMC_CondInicial As DataRow

        mdtMC_CondInicial = LeerTablaOrigen("MC_CondInicial", agfCodSIG, "TipoContam")

        For miInd = 0 To mdtMC_CondInicial.Rows.Count - 1
            mdrMC_CondInicial = mdtMC_CondInicial.Rows(miInd)
            If Val(mdrMC_CondInicial("carga1")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 512)
            If Val(mdrMC_CondInicial("carga1")) > 100000 Then RevisaError(TipoResultadoRevision.ErroresFatales, 513)
        Next miInd
        If Len(msMsgErr) > 0 Then
            CondIni_Acuif = My.Resources.e51 & agfCodSIG & vbCrLf & "----------" & vbCrLf & msMsgErr
        Else
            CondIni_Acuif = ""
        End If
    End Function


    ''' <summary>
    ''' Checks reservoir general data, initial loads, temperatures and, when their models are
    ''' on, first-order contaminants and oxygen.
    ''' </summary>
    Private Function Embalses(ByVal agfCodSIG As Integer) As String
        Dim miInd As Integer
        Dim hayHipo As Boolean = False

        Dim mdtMC_ctmt1Orden As DataTable
        Dim mdtMC_Sedimentos As DataTable
        Dim mdtMC_OD As DataTable
        Dim mdtEmbalses As DataTable

        Dim mdtCondInicial As DataTable
        Dim mdtTemperaturas As DataTable

        Dim mdrCondInicial As DataRow
        Dim mdrTemperaturas As DataRow

        Dim mdrMC_ctmt1Orden As DataRow
        Dim mdrMC_ctmt2Orden As DataRow
        Dim mdrOD As DataRow
        Dim mdrEmbalses As DataRow
        Dim mliDone As Integer

        mdtEmbalses = LeerTablaOrigen("MC_DGEmbalses", agfCodSIG, "")
        ' Exactly one general-data row is required. This return skips RevisaError, so neither
        ' msMsgErr nor pInfoErr records it.
        If mdtEmbalses.Rows.Count <> 1 Then
            Return My.Resources.e1
        End If

        'Se comprueban las tablas referidas al modelo de calidad
        mdrEmbalses = mdtEmbalses.Rows(0)
        ' se comprobará en findelazo lo de los embalses y los tiempos de tránsito

        'si se genera un informe de reparto nulo y el caudal circulante es nulo daría error. Por eso se comprueba todo el año
        If Val(mdrEmbalses("IntTpoCalculo")) < 10 Then RevisaError(TipoResultadoRevision.ErroresFatales, 521)

        If Val(mdrEmbalses("valTermoclina")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 522)
        ' A positive thermocline value means the reservoir has a hypolimnion, and that turns
        ' on the stratification checks. A value of zero skips them.
        If Val(mdrEmbalses("valTermoclina")) > 0 Then
            hayHipo = True
            If Val(mdrEmbalses("ncTermoclina")) = -1 Then RevisaError(TipoResultadoRevision.ErroresFatales, 531)
            If Val(mdrEmbalses("DispEpiHipo")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 523)
            ' The epilimnion fractions must lie within 0 to 1. Being out of range only warns.
            If Val(mdrEmbalses("FracEpiVIni")) < 0 Or Val(mdrEmbalses("FracEpiVIni")) > 1 Then RevisaError(TipoResultadoRevision.Avisos, 524) 'vvuelve a hacerse
            If Val(mdrEmbalses("fracQentEpi")) < 0 Or Val(mdrEmbalses("fracQentEpi")) > 1 Then RevisaError(TipoResultadoRevision.Avisos, 525) 'vvuelve a hacerse
            If Val(mdrEmbalses("fracQSalEpi")) < 0 Or Val(mdrEmbalses("fracQSalEpi")) > 1 Then RevisaError(TipoResultadoRevision.Avisos, 526) 'vvuelve a hacerse
            If Val(mdrEmbalses("NumCurvaDisp")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 532)
            If Val(mdrEmbalses("ncQentEpi")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 533)
            If Val(mdrEmbalses("ncQsalEpi")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 534)
        End If

        mdrEmbalses = Nothing

        'lectura de las tablas de condiciones iniciales escalares epilimnion y hipolimnion
        'Y también las tablas condiciones iniciales hipolimnion y temperaturas hipolimnion y epilimnion
        'Para cada embalse se obtienen las condiciones iniciales superficiales
        'se tienen en cuenta todos los tipos de contaminitación de los embalses aunque
        'en la mayoría se comprueba la tabla sólo para el ctmt Orden 1
        'obtengo la tabla correspondiente a estas condiciones iniciales en el escenario
        mdtCondInicial = LeerTablaOrigen("MC_CondInicial", agfCodSIG, "TipoContam")


        For miInd = 0 To mdtCondInicial.Rows.Count - 1
            mdrCondInicial = mdtCondInicial.Rows(miInd)
            'Se localiza cualquier error en las condiciones iniciales escalares
            'de cargas supongo que puede ver nulas
            If Val(mdrCondInicial("carga1")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 535)
            If Val(mdrCondInicial("carga1")) > 100000 Then RevisaError(TipoResultadoRevision.ErroresFatales, 535)
            ' The hypolimnion load is checked only when a thermocline exists. It uses the same
            ' 0 to 100000 range as carga1.
            If hayHipo Then If Val(mdrCondInicial("cargaHipo")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 536)
            If hayHipo Then If Val(mdrCondInicial("cargaHipo")) > 100000 Then RevisaError(TipoResultadoRevision.ErroresFatales, 536)
        Next miInd

        'se obtienen las Temperaturas en superficie y en el fondo
        mdtTemperaturas = LeerTablaOrigen("MC_Temperatura", agfCodSIG, "")
        For miInd = 0 To mdtTemperaturas.Rows.Count - 1
            mdrTemperaturas = mdtTemperaturas.Rows(miInd)
            ' Rows with EpiHipolimnion = 0 are checked only when a thermocline exists. All
            ' other rows are always checked.
            If Val(mdrTemperaturas("EpiHipolimnion")) = 0 Then
                If hayHipo Then
                    If Val(mdrTemperaturas("TempBase")) <= 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 537)
                    ' Passes when the curve id exists in MC_curvasModulacion for this
                    ' scenario. A negative id passes whenever the scenario has any curve at
                    ' all, because leeCurvasModul then does not filter by id.
                    If Not exCurvaModul(Val(mdrTemperaturas("numeroCurva"))) Then RevisaError(TipoResultadoRevision.Avisos, 538)
                    If mModTemper Then
                        If Val(mdrTemperaturas("CoefIntercCalor")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 541)
                    End If
                End If
            Else
                If Val(mdrTemperaturas("TempBase")) <= 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 539)
                If Not exCurvaModul(Val(mdrTemperaturas("numeroCurva"))) Then RevisaError(TipoResultadoRevision.Avisos, 540)
                If mModTemper Then
                    If Val(mdrTemperaturas("CoefIntercCalor")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 542)
                End If
            End If
        Next miInd

        'se obtienen los ctmts 1er orden. Se comprueba la tabla de Decay Rate
        If mModContArbitrarios > 0 Then
            mdtMC_ctmt1Orden = LeerTablaOrigen("MC_ctmt1orden", agfCodSIG, "")
            Dim minTpC As Integer
            ' Limits are inclusive, so ±500 passes and only values beyond it warn.
            For meInd As Integer = 0 To mdtMC_ctmt1Orden.Rows.Count - 1
                mdrMC_ctmt1Orden = mdtMC_ctmt1Orden.Rows(meInd)
                'Se localiza cualquier error para ese DecayRate
                If Val(mdrMC_ctmt1Orden("ctteDegradacion")) > 500 Or Val(mdrMC_ctmt1Orden("ctteDegradacion")) < -500 Then RevisaError(TipoResultadoRevision.Avisos, 543)
                'Se localiza cualquier error para la tabla de sedimentación de la constante de degradación
                If Val(mdrMC_ctmt1Orden("velocsediment")) > 500 Or Val(mdrMC_ctmt1Orden("velocsediment")) < -500 Then RevisaError(TipoResultadoRevision.Avisos, 544)
            Next
        End If

        If mModOD Then
            'sólo se comprueba la tabla de oxígeno
            mdtMC_OD = LeerTablaOrigen("MC_OxigenoDisuelto", agfCodSIG, "")

            ' Oxygen data needs exactly one row. The early return drops the header and keeps
            ' the messages already added to msMsgErr.
            If mdtMC_OD.Rows.Count <> 1 Then
                Return My.Resources.e1
            End If

            mdrOD = mdtMC_OD.Rows(0)

            ' Ka warns outside ±500 and Vsd outside ±10. Most other kinetic constants warn
            ' outside 0 to 10. The nitrogen and phytoplankton blocks run only with their model
            ' flags.
            If Val(mdrOD("ctteReairKa")) > 500 Or Val(mdrOD("ctteReairKa")) < -500 Then RevisaError(TipoResultadoRevision.Avisos, 550)
            If Val(mdrOD("ctteDegrMatOrgKd")) > 10 Or Val(mdrOD("ctteDegrMatOrgKd")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 551)
            If Val(mdrOD("ctteSedimMatOrgVsd")) > 10 Or Val(mdrOD("ctteSedimMatOrgVsd")) < -10 Then RevisaError(TipoResultadoRevision.Avisos, 552)
            If mModNitrogeno Then
                If Val(mdrOD("ctteDegrNitOrgKnoa")) > 10 Or Val(mdrOD("ctteDegrNitOrgKnoa")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 553)
                If Val(mdrOD("VelSedimNitOrg")) > 10 Or Val(mdrOD("VelSedimNitOrg")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 554)
                If Val(mdrOD("ctteNitrifAmo")) > 10 Or Val(mdrOD("ctteNitrifAmo")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 555)
                If Val(mdrOD("ctteDesnitrif")) > 10 Or Val(mdrOD("ctteDesnitrif")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 556)
                If mModFito Then
                    If Val(mdrOD("ctteCrecimFito")) > 10 Or Val(mdrOD("ctteCrecimFito")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 557)
                    If Val(mdrOD("ctteRespirFito")) > 10 Or Val(mdrOD("ctterespirFito")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 558)
                    If Val(mdrOD("VelSedimFito")) > 10 Or Val(mdrOD("VelSedimFito")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 559)
                    If Val(mdrOD("ctteDegrFosOrg")) > 10 Or Val(mdrOD("ctteDegrFosOrg")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 560)
                    If Val(mdrOD("VelSedimFosOrg")) > 10 Or Val(mdrOD("VelSedimFosOrg")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 561)
                    ' Radiation, Isat, Ke, Alfafit, Kfosf and the three curve ids are fatal
                    ' rather than warnings.
                    If Val(mdrOD("radiacmedia")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 562)
                    If Val(mdrOD("Fotoperiodo")) > 1 Or Val(mdrOD("Fotoperiodo")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 563)
                    If Val(mdrOD("VelocViento")) > 10 Or Val(mdrOD("VelocViento")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 564)
                    If Val(mdrOD("Isat")) > 10000 Or Val(mdrOD("Isat")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 565)
                    If Val(mdrOD("Ke")) > 100 Or Val(mdrOD("Ke")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 566)
                    If Val(mdrOD("Alfafit")) > 100 Or Val(mdrOD("AlfaFit")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 567)
                    If Val(mdrOD("Kfosf")) > 10 Or Val(mdrOD("Kfosf")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 568)
                    If Not exCurvaModul(Val(mdrOD("ncVariacRadAtm"))) Then RevisaError(TipoResultadoRevision.ErroresFatales, 569)
                    If Not exCurvaModul(Val(mdrOD("ncVariacFotop"))) Then RevisaError(TipoResultadoRevision.ErroresFatales, 570)
                    If Not exCurvaModul(Val(mdrOD("ncVariacVelocVto"))) Then RevisaError(TipoResultadoRevision.ErroresFatales, 571)
                End If
            End If
            mdrOD = Nothing
        End If


        If Len(msMsgErr) > 0 Then
            Embalses = My.Resources.e11 & agfCodSIG & vbCrLf & "----------" & vbCrLf & msMsgErr
        Else
            Embalses = ""
        End If
    End Function

    ''' <summary>
    ''' Checks conduit general data, hydraulics and temperature, then the oxygen data when that
    ''' model is on.
    ''' </summary>
    Private Function COnducciones(ByVal agfCodSIG As Integer) As String
        Dim miContador As Integer
        Dim miInd As Integer
        Dim mdtMC_Temperatura As DataTable  'Tabla "MC_Temperatura"
        Dim mdrMC_Temperatura As DataRow  'Tabla "MC_Temperatura"

        Dim mdtMC_OD As DataTable  'Tabla "MC_Od"
        Dim mdrMC_Od As DataRow  'Tabla "MC_OD"

        Dim mdtMC_ctmt1Orden As DataTable  'Tabla "MC_ctm1Orden"
        Dim mdrMC_ctmt1Orden As DataRow  'Tabla "MC_ctmt1Orden"

        Dim mdtMC_SatNitros As DataTable  'Tabla "MC_SatNitros"
        Dim mdrMC_SatNitros As DataRow  'Tabla "MC_SatNitros"

        Dim mdtMC_Conducciones As DataTable  'Tabla "MC_Conducciones"
        Dim mdrMC_Conducciones As DataRow  'Tabla "MC_Conducciones"


        Dim mdtMC_Temperaturas As DataTable 'Tabla "MC_Temperatura"
        Dim mdrMC_Temperaturas As DataRow 'Tabla "MC_Temperatura"

        Dim mbConduc_EFC As Boolean 'Es una C. Entre Familias Compren.
        Dim miTr As Integer
        Dim mdtMC_ExponentesCalorT As DataTable 'Tabla "MC_ExponentesCalorT"
        Dim mdrMC_ExponentesCalorT As DataRow 'Tabla "MC_ExponentesCalorT"

        Dim mdtConduccion As DataTable
        Dim mdrConduccion As DataRow
        Dim miCodSigTerr As Integer


        mdtMC_Conducciones = LeerTablaOrigen("MC_DGConducciones", agfCodSIG, "")

        'Constantes y situación inicial de la conducción. Función del tipo
        If mdtMC_Conducciones.Rows.Count <> 1 Then
            COnducciones = My.Resources.e1
            Exit Function
        End If

        mdrMC_Conducciones = mdtMC_Conducciones.Rows(0)


        'Se localiza cualquier error en las tablas general de la conducciones
        If Val(mdrMC_Conducciones("Sesimula")) <> 1 Then GoTo FinRevisaMC_Conducciones
        If Val(mdrMC_Conducciones("Dispersion")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 580)
        If Val(mdrMC_Conducciones("Longitud")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 581)
        If Val(mdrMC_Conducciones("DifCalculo")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 582)
        ' The length must give at least five calculation steps. For example, 1000 / 250 = 4
        ' raises 583, while 1000 / 200 = 5 passes.
        If (Val(mdrMC_Conducciones("Longitud")) / Val(mdrMC_Conducciones("DifCalculo"))) < 5 Then RevisaError(TipoResultadoRevision.FaltaDatos, 583)
        ' Only hydraulic formulas 1 and 2 are valid. Formula 2 requires its coefficients to be
        ' fractions.
        If Val(mdrMC_Conducciones("FormHidraul")) <> 1 And Val(mdrMC_Conducciones("FormHidraul")) <> 2 Then RevisaError(TipoResultadoRevision.FaltaDatos, 584)
        If Val(mdrMC_Conducciones("FormHidraul")) = 2 Then
            If Val(mdrMC_Conducciones("CoefHidraul")) < 0 Or Val(mdrMC_Conducciones("CoefHidraul")) > 1 Then RevisaError(TipoResultadoRevision.FaltaDatos, 585)
            If Val(mdrMC_Conducciones("AnchoExpHidraul")) < 0 Or Val(mdrMC_Conducciones("AnchoExpHidraul")) > 1 Then RevisaError(TipoResultadoRevision.FaltaDatos, 585)
            If Val(mdrMC_Conducciones("ptesocoefhidaul")) < 0 Or Val(mdrMC_Conducciones("ptesocoefhidaul")) > 1 Then RevisaError(TipoResultadoRevision.FaltaDatos, 585)
            If Val(mdrMC_Conducciones("ptetrexphidraul")) < 0 Or Val(mdrMC_Conducciones("ptetrexphidraul")) > 1 Then RevisaError(TipoResultadoRevision.FaltaDatos, 585)
            ' The two exponents together may not exceed 1. For example, 0.6 + 0.5 = 1.1 raises
            ' 588.
            If (Val(mdrMC_Conducciones("AnchoExpHidraul")) + Val(mdrMC_Conducciones("ptetrexphidraul"))) > 1 Then RevisaError(TipoResultadoRevision.FaltaDatos, 588)
        Else
            ' Any other formula value only requires the coefficients to be non-negative.
            If Val(mdrMC_Conducciones("CoefHidraul")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 587)
            If Val(mdrMC_Conducciones("AnchoExpHidraul")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 587)
            If Val(mdrMC_Conducciones("ptesocoefhidaul")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 587)
            If Val(mdrMC_Conducciones("ptetrexphidraul")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 587)
        End If
        If Val(mdrMC_Conducciones("SalinInicio")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 589)
        If Val(mdrMC_Conducciones("SalinFinal")) < 0 Then RevisaError(TipoResultadoRevision.FaltaDatos, 589)

        'se obtienen las Temperaturas en condicion inicial
        mdtMC_Temperaturas = LeerTablaOrigen("MC_Temperatura", agfCodSIG, "")
        ' Exactly one temperature row is required here.
        If mdtMC_Temperaturas.Rows.Count <> 1 Then
            COnducciones = My.Resources.e1
            Exit Function
        End If

        mdrMC_Temperaturas = mdtMC_Temperaturas.Rows(0)
        ' A base temperature of zero is fatal as well as a negative one.
        If (Val(mdrMC_Temperaturas("TempBase"))) <= 0 Then
            RevisaError(TipoResultadoRevision.ErroresFatales, 590)
        End If
        If Not exCurvaModul(Val(mdrMC_Temperaturas("numeroCurva"))) Then RevisaError(TipoResultadoRevision.Avisos, 591)
        If mModTemper Then
            If (Val(mdrMC_Temperaturas("CoefIntercCalor"))) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 592)
        End If

        If mModContArbitrarios > 0 Then 'solo si hay otraos contaminantes
            mdtMC_Temperaturas = LeerTablaOrigen("MC_Temperatura", agfCodSIG, "")
            For miInd = 0 To mdtMC_Temperaturas.Rows.Count - 1
                mdrMC_Temperaturas = mdtMC_Temperaturas.Rows(miInd)
                If (Val(mdrMC_Temperaturas("TempBase"))) <= 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 590)
                ' This pass treats a curve as missing only when its id is -1, instead of
                ' looking it up.
                If Val(mdrMC_Temperaturas("numeroCurva")) = -1 Then RevisaError(TipoResultadoRevision.Avisos, 591)
                If mModTemper Then
                    If (Val(mdrMC_Temperaturas("CoefIntercCalor"))) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 592)
                End If
            Next miInd
        End If

        'se comprueba la tabla de oxígeno
        If mModOD Then
            mdtMC_OD = LeerTablaOrigen("MC_OxigenoDisuelto", agfCodSIG, "")

            If mdtMC_OD.Rows.Count <> 1 Then
                Return My.Resources.e1
            End If

            mdrMC_Od = mdtMC_OD.Rows(0)

            ' The same ranges and severities as the reservoir oxygen checks apply here.
            If Val(mdrMC_Od("ctteReairKa")) > 500 Or Val(mdrMC_Od("ctteReairKa")) < -500 Then RevisaError(TipoResultadoRevision.Avisos, 550)
            If Val(mdrMC_Od("ctteDegrMatOrgKd")) > 10 Or Val(mdrMC_Od("ctteDegrMatOrgKd")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 551)
            If Val(mdrMC_Od("ctteSedimMatOrgVsd")) > 10 Or Val(mdrMC_Od("ctteSedimMatOrgVsd")) < -10 Then RevisaError(TipoResultadoRevision.Avisos, 552)
            If mModNitrogeno Then
                If Val(mdrMC_Od("ctteDegrNitOrgKnoa")) > 10 Or Val(mdrMC_Od("ctteDegrNitOrgKnoa")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 553)
                If Val(mdrMC_Od("VelSedimNitOrg")) > 10 Or Val(mdrMC_Od("VelSedimNitOrg")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 554)
                If Val(mdrMC_Od("ctteNitrifAmo")) > 10 Or Val(mdrMC_Od("ctteNitrifAmo")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 555)
                If Val(mdrMC_Od("ctteDesnitrif")) > 10 Or Val(mdrMC_Od("ctteDesnitrif")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 556)
                If mModFito Then
                    If Val(mdrMC_Od("ctteCrecimFito")) > 10 Or Val(mdrMC_Od("ctteCrecimFito")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 557)
                    If Val(mdrMC_Od("ctteRespirFito")) > 10 Or Val(mdrMC_Od("ctterespirFito")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 558)
                    If Val(mdrMC_Od("VelSedimFito")) > 10 Or Val(mdrMC_Od("VelSedimFito")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 559)
                    If Val(mdrMC_Od("ctteDegrFosOrg")) > 10 Or Val(mdrMC_Od("ctteDegrFosOrg")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 560)
                    If Val(mdrMC_Od("VelSedimFosOrg")) > 10 Or Val(mdrMC_Od("VelSedimFosOrg")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 561)
                    If Val(mdrMC_Od("radiacmedia")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 562)
                    If Val(mdrMC_Od("Fotoperiodo")) > 1 Or Val(mdrMC_Od("Fotoperiodo")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 563)
                    If Val(mdrMC_Od("VelocViento")) > 10 Or Val(mdrMC_Od("VelocViento")) < 0 Then RevisaError(TipoResultadoRevision.Avisos, 564)
                    If Val(mdrMC_Od("Isat")) > 10000 Or Val(mdrMC_Od("Isat")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 565)
                    If Val(mdrMC_Od("Ke")) > 100 Or Val(mdrMC_Od("Ke")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 566)
                    If Val(mdrMC_Od("Alfafit")) > 100 Or Val(mdrMC_Od("AlfaFit")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 567)
                    If Val(mdrMC_Od("Kfosf")) > 10 Or Val(mdrMC_Od("Kfosf")) < 0 Then RevisaError(TipoResultadoRevision.ErroresFatales, 568)
                    If Not exCurvaModul(Val(mdrMC_Od("ncVariacRadAtm"))) Then RevisaError(TipoResultadoRevision.ErroresFatales, 569)
                    If Not exCurvaModul(Val(mdrMC_Od("ncVariacFotop"))) Then RevisaError(TipoResultadoRevision.ErroresFatales, 570)
                    If Not exCurvaModul(Val(mdrMC_Od("ncVariacVelocVto"))) Then RevisaError(TipoResultadoRevision.ErroresFatales, 571)
                End If
            End If
            mdrMC_Od = Nothing
        End If

' This point is also reached from the non-simulated branch, so the return text may hold only
' earlier messages.
FinRevisaMC_Conducciones:
        mdrMC_Conducciones = Nothing

        If Len(msMsgErr) > 0 Then
            COnducciones = My.Resources.e27 & agfCodSIG & vbCrLf & "----------" & vbCrLf & msMsgErr
        Else
            COnducciones = ""
        End If
    End Function

    ''' <summary>
    ''' The quality tables key the element by gtCodOrigen or codOrigen, not by CodElemento.
    ''' </summary>
    Private Function LeerTablaOrigen(ByVal Tabla As String, ByVal agfCodSIG As Integer, ByVal aOrder As String) As DataTable
        Dim dt As DataTable = mCL.LeerTabla(Tabla, -1, aOrder)
        Dim sCampo As String = IIf(dt.Columns.Contains("gtCodOrigen"), "gtCodOrigen", "codOrigen")
        Return New DataView(dt, sCampo & "=" & agfCodSIG, "", DataViewRowState.CurrentRows).ToTable()
    End Function

    ''' <summary>
    ''' A curve exists when the query returns at least one row.
    ''' </summary>
    Private Function exCurvaModul(ByVal idC As Integer) As Boolean
        Dim dt As DataTable
        dt = leeCurvasModul(idC)
        If dt.Rows.Count < 1 Then
            exCurvaModul = False
        Else
            exCurvaModul = True
        End If
    End Function

    Private Function leeCurvasModul(Optional ByVal idC As Integer = -1) As DataTable
        Dim sConsulta As String

        ' The id is an Integer, so the concatenated SQL holds only digits. A negative idC
        ' returns every curve of the scenario, ordered by id.
        sConsulta = "select id,NomCurva from MC_curvasModulacion where CodEscenario=" & mCL.Escenario
        If idC >= 0 Then sConsulta = sConsulta & " And id=" & idC
        leeCurvasModul = mCL.dtConsultaBD(sConsulta & " order by id", False)
    End Function

    ''' <summary>
    ''' Checks that the inflow file agrees with the scenario's years, inflow names and
    ''' contaminant count. Mismatches are recorded through RevisaError.
    ''' </summary>
    Private Function RevisaAportaciones() As Boolean
        'localiza fechas de simulación en SalAnupp.tmp y si son distintas errores
        'fatales
        'compara las fechas de simulación del escenario con las de salAnupp
        'compara aportaciones y calidad del archivo Salanupp.tmp con los de la
        'tabla MC_DatosGenerales

        'Licencia Calidad
        '(1) modo MIN. Solo año inicial de simulación.
        '(2)Estándar: posibilidad de desocupar las tablas de sedimentos, embalses,... y trasvases.

        'para levantar las restricciones por licencias, se comprobará que si alguna
        'reaccion ha desocupado las tablas, esté presnte en el archivo Salanupp.tmp

        'buscará:
        'Identificador de los archivos de aportaciones usados
        'Escenario que define el nombre de archivo de datos
        'Número de ctmt simulados (si la licencia comercializan es 1, licencia
        'menos restrictiva, se permitirán Escenarios sin todos los bichos).
        'Fechas de simulación

        'Para Gescal:
        'Escenario que define los archivos con las aportaciones.
        'Para cada archivo de Aportaciones, se comprueban las fechas, el número de
        'aportaciones y los nombres de las variables

        'Anula todos los mensajes de gescal y alerta solo del año inicial.

        Dim miInd As Integer
        Dim mlAnysimIni As Integer
        Dim mlAnysimfin As Integer
        Dim mcoleAportGes As Collection

        Dim msRutaArchMVAu As String
        Dim mltResultado As DataTable
        Dim mlfile As clsManejaXML
        Dim mlNumAportac As Integer
        Dim msNomMVAu() As String
        Dim mlModoRevis As Short
        Dim msNomVar() As String

        Dim mbToca As Boolean
        Dim bQueremosDatosAportaciones As Boolean


        ' These constants are not referenced in the checks below.
        Const gParaTramos As Integer = 0
        Const gParaEmbalses As Integer = 3
        Const gParaConduc As Integer = 4

        'obtiene el número de componentes simulados
        'duda: ¿me interesan de todos los compartimentos o sólo de los que se explican en el escenario?

        RevisaAportaciones = False

        Try

            msRutaArchMVAu = "Select PathEscenario from Escenario where CodEscenario=" & mCL.Escenario
            ' The scenario folder is resolved relative to the directory of the database file.
            msRutaArchMVAu = System.IO.Path.GetDirectoryName(mCL.NomFile) & "\" & mCL.sConsultaBD(msRutaArchMVAu, False)
            ' Makes sure the folder ends in a backslash before a file name is appended.
            If Right(msRutaArchMVAu, 1) = "\" Then
            Else
                msRutaArchMVAu = msRutaArchMVAu & "\"
            End If
            mlfile = New clsManejaXML(msRutaArchMVAu & "salanupp.tmp")

            ReDim msNomVar(1)
            'obtiene las fechas de simulación

            If Not mlfile.FechasSimges(mlAnysimIni, mlAnysimfin) Then
                RevisaError(TipoResultadoRevision.ErroresFatales, 601)

                'obtiene los nombres de todas las aportaciones en el archivo de aportaciones
            ElseIf Not mlfile.NombresApo(msNomVar) Then
                ' -- Orden de ctmt
                RevisaError(TipoResultadoRevision.ErroresFatales, 602)
            End If

            ' Database versions above 2.7 check inflows only when DatosAportacionesGesCal is
            ' 3. Older versions always check them.
            If Val(mCL.sConsultaBD("select BaseDatos from Version", False)) > 2.7 Then
                If Val(mCL.sConsultaBD("select DatosAportacionesGesCal from Escenario where CodEscenario=" & mCL.Escenario, False)) = 3 Then
                    bQueremosDatosAportaciones = True
                Else
                    bQueremosDatosAportaciones = False
                End If
            Else
                bQueremosDatosAportaciones = True
            End If


            ' Counts the user contaminants (IdCont above 9). Temperature adds 1, oxygen 2,
            ' nitrogen 3 and phytoplankton 3. For example, 2 rows with temperature and oxygen
            ' on gives 2 + 1 + 2 = 5 required.
            Dim tmtDatosGeneralesContaminantes As DataTable = mCL.dtConsultaBD("select * from MCDatosGeneralesContaminantes where IdCont>9 and CodEscenario=" & mCL.Escenario, False)
            Dim iIdMinEscenario As Integer = tmtDatosGeneralesContaminantes.Rows.Count
            If mModTemper Then iIdMinEscenario += 1
            If mModOD Then iIdMinEscenario += 2
            If mModNitrogeno Then iIdMinEscenario += 3
            If mModFito Then iIdMinEscenario += 3

            If bQueremosDatosAportaciones Then
                'Revisa el archivo de aportaciones de calidad... Original en vbasic6
                '****************************
                mcoleAportGes = mlfile.lecturaDeAportacionesGescal(msRutaArchMVAu & mCL.sConsultaBD("select ArchAport from MC_DatosGenerales where CodEscenario=" & mCL.Escenario, False), mlAnysimIni)
                With mcoleAportGes
                    If Not .Item("OK") Then RevisaError(TipoResultadoRevision.ErroresFatales, 603) 'Error fatal. No se pudo abrir el archivo de aportaciones
                    If mlAnysimfin <> .Item("AnyoIni") Then RevisaError(TipoResultadoRevision.ErroresFatales, 604) 'comprueba si coinciden los años
                    ' Compares upper bounds, so both name arrays must have the same length.
                    If (UBound(.Item("NomAport")) <> UBound(msNomVar)) Then
                        RevisaError(TipoResultadoRevision.ErroresFatales, 606)
                        'error en el archivo de aportaciones
                    End If
                    ' Any exception here, such as an index past the end of NomAport, reaches
                    ' the Catch. The function then returns False, and Escenario reports that
                    ' as fatal 602.
                    For miInd = 0 To (UBound(msNomVar))
                        If .Item("NomAport")(miInd) <> msNomVar(miInd) Then
                            ' A name mismatch only warns, and the expected name is appended to
                            ' the message.
                            RevisaError(TipoResultadoRevision.Avisos, 607, msNomVar(miInd))
                            'comprueba si el orden de las aportaciones es el guay (que tendrían que ser todos sus miembros)
                        End If
                    Next
                    ' The file may carry more contaminants than the scenario needs, but not
                    ' fewer.
                    If .Item("NumCont") < iIdMinEscenario Then RevisaError(TipoResultadoRevision.ErroresFatales, 608) 'nº de contaminantes en archivo de aportaciones inferior al número de IDs de MCDatos generales

                End With
                '****************************

            End If
        Catch ex As Exception
            RevisaAportaciones = False
            Exit Function
        End Try
FIN_LEECONTAMINACION:
        mcoleAportGes = Nothing
        mlfile = Nothing
        ' True means the review ran to the end. Any errors it found are already in msMsgErr.
        RevisaAportaciones = True
    End Function

    ''' <summary>
    ''' The numeric value of the result type indexes aTipoErr, so it must lie between 0 and 3.
    ''' Index 0 is Nothing and concatenates as no prefix. Each message reads
    ''' "&lt;type&gt;&lt;element&gt;: &lt;text&gt;".
    ''' </summary>
    Private Sub RevisaError(ByRef aiErr As TipoResultadoRevision, ByRef aiTxt As Integer, Optional ByVal asMas As String = "")
        Dim aTipoErr(3) As String
        aTipoErr(1) = "Aviso: "
        aTipoErr(2) = "Sin definir: "
        aTipoErr(3) = "Error: "

        msMsgErr = msMsgErr & aTipoErr(aiErr) & msElem & ": " & MSG(aiTxt)
        ' Extra text gets its own line break in addition to the one that ends every message.
        If asMas <> "" Then msMsgErr = msMsgErr & asMas & vbCrLf
        msMsgErr = msMsgErr & vbCrLf
        ' The severity only goes up, so pInfoErr ends as the worst type recorded.
        If pInfoErr < aiErr Then pInfoErr = aiErr
    End Sub

    ''' <summary>
    ''' Message texts come from clsFunciones by numeric code.
    ''' </summary>
    Private Function MSG(ByVal cod As Integer) As String
        Dim i As Integer
        i = cod

        MSG = CStr(mCF.msg(cod))
    End Function
End Class
