''' <summary>
''' Validates a scenario of connected elements held in auxiliary tables read through a ClaseLectura,
''' and collects warnings, missing-data notices and fatal errors as text. Escenario is the entry
''' point. Under the SimGes model it first sends each element row through Elemento, which picks a
''' per-type check by CodTipoElem, and then it runs scenario-wide checks on node connectivity,
''' repeated NumUser values and demand destinations. Every check reports through RevisaError, which
''' appends a labelled message to the shared msMsgErr text and raises pInfoErr to the worst severity
''' seen. pModelo must be set before Escenario or Elemento is called, because either call clears
''' mbEsSG for OPTIGES and that turns off the SimGes-only checks.
''' </summary>
Friend Class clsValidaSimges
    ''' <summary>
    ''' Data source for every table read and SQL query in this class; it is set only by the
    ''' constructor, so every check depends on it.
    ''' </summary>
    Private mCL As ClaseLectura
    ''' <summary>
    ''' Helper used for message texts (through MSG) and for the Entre2 and DTEntre2 range tests.
    ''' </summary>
    Private mCF As New clsFunciones
    ''' <summary>
    ''' Worst severity reported so far. RevisaError only ever raises it, so callers read it after
    ''' validation to judge how serious the result is.
    ''' </summary>
    Friend pInfoErr As TipoResultadoRevision = TipoResultadoRevision.SinErrores
    ''' <summary>
    ''' Accumulated report text. Nothing in this class clears it, so it grows across every element
    ''' and scenario check made by one instance, and each per-element function returns all of it
    ''' once it is non-empty. It starts as Nothing, which Len treats as length 0.
    ''' </summary>
    Private msMsgErr As String
    ''' <summary>
    ''' Name of the element being checked, which RevisaError puts into each message; Escenario sets
    ''' it before each element and before each type-10 row.
    ''' </summary>
    Private msElem As String = ""
    Friend pModelo As eModelos = eModelos.SimGes
    ''' <summary>
    ''' True while SimGes-only checks apply. Elemento and Escenario set it False when pModelo is
    ''' OPTIGES, and nothing sets it back to True, so the instance stays in OPTIGES mode after that.
    ''' </summary>
    Private mbEsSG As Boolean = True
    ''' <summary>
    ''' Runs the check for one element row, chosen by its CodTipoElem, and returns that check's text
    ''' or an empty string. Types 10 and 11, and any code not listed, get no element check. Origin
    ''' and destination codes come from the row's NudoOrigen and NudoDestino columns.
    ''' </summary>
    Friend Function Elemento(ByVal agfCodSig As Integer, ByVal adrElem As DataRow) As String
        Elemento = ""
        If pModelo = eModelos.OPTIGES Then mbEsSG = False

        Select Case adrElem.Item("CodTipoElem")
            Case 10, 11
            Case 12 : Elemento = Embalse(agfCodSig)
            Case 20 : Elemento = Aportacion(agfCodSig, adrElem("NudoDestino"))
            Case 30 : Elemento = Demanda(agfCodSig)
            Case 40 : Elemento = Toma(agfCodSig, adrElem("NudoOrigen"), adrElem("NudoDestino")) '30/4/09: Cambio en Optimiza
            ' The ranges 50 to 54 and 110 to 117 pass the type code on, because TramoRio and
            ' Acuifero vary their checks by subtype.
            Case 50 To 54 : Elemento = TramoRio(agfCodSig, adrElem("CodTipoElem"), adrElem("NudoOrigen"), adrElem("NudoDestino"))
            Case 60 : Elemento = Bombeo(agfCodSig, adrElem("NudoOrigen"), adrElem("NudoDestino"))
            Case 70 : Elemento = Recarga(agfCodSig, adrElem("NudoOrigen"), adrElem("NudoDestino"))
            Case 80 : Elemento = CentralHidro(agfCodSig, adrElem("NudoOrigen"), adrElem("NudoDestino"))
            Case 90 : Elemento = Retorno(agfCodSig, adrElem("NudoDestino"))
            Case 100 : Elemento = Alarma(agfCodSig)
            Case 110 To 117 : Elemento = Acuifero(agfCodSig, adrElem("CodTipoElem"))
        End Select

    End Function
    ''' <summary>
    ''' Validates a whole scenario from its element table and returns all the accumulated message
    ''' text. Per-element checks run only for SimGes, and their return values are discarded because
    ''' the same messages are already in msMsgErr. The connectivity and duplicate checks that follow
    ''' run for both models, except those guarded by mbEsSG.
    ''' </summary>
    Friend Function Escenario(ByVal adtElem As DataTable) As String
        'COMPROBAR QUE LOS NUDOS NO ESTÉN REPETIDOS
        'LOS NUDOS TOMA DEBEN EXISTIR EN EL TAUXEST DE ORIGEN Y SIN USAR
        '----------------------------------------------------------

        Dim lbUlt As Boolean
        Dim llNu As Long
        Escenario = ""
        If pModelo = eModelos.OPTIGES Then mbEsSG = False
        If mbEsSG Then
            For Each row As DataRow In adtElem.Rows
                ' Setting msElem first makes every message raised inside the element check carry
                ' this row's NomElem.
                msElem = row.Item("NomElem")
                Elemento(row.Item("CodElemento"), row)
            Next
        End If


        'Comprobaciones de los contadores de Nodos origen/destino
        lbUlt = False
        ' Each type-10 row must be a destination in adtElem (message 43). When its NumUser is
        ' non-zero it must also be an origin (message 44); rows with NumUser 0 skip the origin
        ' test and only set lbUlt. EsNudoOrigenFinal decides which element types count as origin
        ' or destination.
        Dim dtTAuxEscElem As DataTable = mCL.leerTipoEnTAuxEscElem(10, -1)
        For Each row As DataRow In dtTAuxEscElem.Rows
            With row
                msElem = .Item("NomElem")
                llNu = .Item("CodElemento")
                If .Item("NumUser") = 0 Then
                    lbUlt = True
                Else
                    'que todos los nudos se usen:    EsNudoOrigenFinal(llNu,ref dtTAuxEsc, true, false)
                    'que todos los nudos son origen: EsNudoOrigenFinal(llNu,ref dtTAuxEsc, false, false)
                    If Not EsNudoOrigenFinal(llNu, adtElem, True) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 44)
                End If
                If Not EsNudoOrigenFinal(llNu, adtElem, False) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 43)
            End With
        Next
        ' From here on msElem still holds the last name set above, so these scenario-wide messages
        ' carry that name. Each failing repiteNumUser call adds message 46, with the plural label
        ' passed as extra text.
        If repiteNumUser(10) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, "nudos")


        ' Aquifers, and further down recharge, pumping, hydro plants and alarm indicators, are
        ' checked for repeats only under SimGes; the other types are checked for both models.
        If mbEsSG And repiteNumUser(110) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, "acuíferos")
        If repiteNumUser(50) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, " tramos rio T1")
        If repiteNumUser(51) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, " tramos rio T2")
        If repiteNumUser(52) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, " tramos rio T3")
        If repiteNumUser(53) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, " tramos rio T4")
        If repiteNumUser(54) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, " tramos rio T5")
        If repiteNumUser(30) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, "Demandas")


        'Comprobar que las demandas de destino están bien
        Dim dtD As DataTable = mCL.leerTipoEnTAuxEscElem(30, -1)
        ' Every type-30 row must be the NudoDestino of some type-40 element; otherwise message 45
        ' is added with the row's NomElem.
        For Each row As DataRow In dtD.Rows
            With row
                llNu = .Item("CodElemento")
                If Not EsNudoOrigenFinal(llNu, adtElem, False, True) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 45, .Item("NomElem"))
            End With
        Next

        If repiteNumUser(90) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, " retornos")
        If repiteNumUser(20) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, "aportaciones")
        If mbEsSG And repiteNumUser(70) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, " recarga")
        If mbEsSG And repiteNumUser(60) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, "bombeo")
        If mbEsSG And repiteNumUser(80) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, "centrales hidroelectricas")
        If mbEsSG And repiteNumUser(100) Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 46, "indicadores de alarma")

        ' Returns the whole accumulated text, including messages from the per-element checks above
        ' and from any earlier call on this instance.
        Return msMsgErr

    End Function

#Region "ELEMENTOS"
#Region "EMBALSES"
    ''' <summary>
    ''' Checks one reservoir row from Embalses, then its monthly series and its geometry table. It
    ''' returns MSG(1) alone when the row count is not exactly 1, so none of the later checks run in
    ''' that case. The spill, filtration and monthly ordering checks differ between SimGes and
    ''' OPTIGES through mbEsSG.
    ''' </summary>
    Private Function Embalse(ByVal agfCodSIG As Integer) As String
        Dim llTip As Integer
        Dim rs As DataTable = mCL.LeerTabla("Embalses", agfCodSIG, "")
        If rs.Rows.Count <> 1 Then Return MSG(1)

        With rs.Rows(0)
            '' Chequea volumen incial del embalse > 0
            If Val(.Item("aVInicial")) < 0 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 3)

            '' Chequea caudal máximo del aliviadero de cruces
            If mbEsSG Then
                If Val(.Item("pQMaxSueltas")) <= 0 Then Me.RevisaError(TipoResultadoRevision.Avisos, 2)

                '' Chequea vertido del embalse
                llTip = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & .Item("pNVertidos"), False))
                ' Val turns any non-numeric query reply into 0, and 0 fails this type test with
                ' message 4.
                If llTip <> 10 And llTip <> 11 And llTip <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 4)

                '' Chequea filtraciones del embalse
                CompruebaFiltracion(Val(.Item("pInfCoefA")), Val(.Item("pInfCoefB")), Val(.Item("pInfCoefC")), Val(.Item("pCodAcuifInfilt")), .Item("pAccElemInfilt"))
            End If

        End With
        ' The loop below expects 48 rows ordered by Mes then TipoDato, four per month. For llm=2
        ' it reads rows 8 to 11. Fewer rows throw, and the Catch then skips the rest of the
        ' monthly checks and all the geometry checks, reporting fatal message 0.
        Dim drs As DataTable = mCL.LeerTabla("TAuxMensualMedio", agfCodSIG, "Mes, TipoDato")
        Try
            Dim lqu As Double
            Dim leva As Double
            Dim llpp As Double
            Dim lpco As Double
            For llm As Integer = 0 To 11
                lqu = drs.Rows(llm * 4).Item("Valor") 'caudal útil
                leva = drs.Rows(llm * 4 + 1).Item("Valor") 'evaporación
                llpp = drs.Rows(llm * 4 + 2).Item("Valor") 'lluvia propia
                lpco = drs.Rows(llm * 4 + 3).Item("Valor") 'presas cota
                If mbEsSG Then
                    ' Under SimGes each month needs lqu >= leva >= llpp; under OPTIGES only lqu >=
                    ' llpp. For example, lqu 5, leva 3 and llpp 4 give fatal 9 under SimGes (3 <
                    ' 4) but pass under OPTIGES (5 >= 4). Each failing month adds its own message.
                    If lqu < leva Or leva < llpp Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 9)
                ElseIf lqu < llpp Then
                    Me.RevisaError(TipoResultadoRevision.ErroresFatales, 9)
                End If
                ' Negative values give the FaltaDatos form of message 9, and evaporation is tested
                ' for sign only under SimGes.
                If lqu < 0 Or (mbEsSG And leva < 0) Or llpp < 0 Or lpco < 0 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 9)
            Next

            ' Geometry rows come sorted by volume, then surface, then elevation. vol keeps the
            ' previous row's surface, not a volume, and lpcot keeps the previous elevation; both
            ' start at 0, so the first row is compared with 0.
            rs = mCL.LeerTabla("TAuxGeomEmb", agfCodSIG, "pVolumen,pSuperficie,pCota")
            Dim vol As Double = 0
            Dim sup As Double = 0
            Dim lpcot As Double = 0
            Dim lpreco As Double = 0
            For ll As Integer = 0 To rs.Rows.Count - 1
                With rs.Rows(ll)
                    sup = .Item("pSuperficie")
                    lpreco = .Item("pCota")

                    ' A surface lower than the one in the row before raises warning 10, and under
                    ' SimGes so does a lower elevation. Surfaces 10, 12, 11 warn once, at the
                    ' third row; equal values pass.
                    If sup < vol Then Me.RevisaError(TipoResultadoRevision.Avisos, 10)
                    If mbEsSG And lpreco < lpcot Then Me.RevisaError(TipoResultadoRevision.Avisos, 10)

                    vol = sup
                    lpcot = lpreco
                End With
            Next
        Catch ex As Exception
            ' A null or non-numeric Valor, pSuperficie or pCota also fails its conversion to
            ' Double and ends up here.
            Me.RevisaError(TipoResultadoRevision.ErroresFatales, 0)
        End Try

        ' The heading MSG(11) and the code are put in front of the whole shared msMsgErr, so the
        ' text can include messages raised for earlier elements.
        If Len(msMsgErr) > 0 Then Return MSG(11) & agfCodSIG & vbCrLf & "----------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "APORTACIONES"
    ''' <summary>
    ''' Requires exactly one Aportacion row and checks no value in it, so any non-empty result comes
    ''' from messages already in msMsgErr.
    ''' </summary>
    Private Function Aportacion(ByVal aGfCodSIG As Integer, ByVal anDest As Integer) As String
        Dim drs As DataTable = mCL.LeerTabla("Aportacion", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)

        With drs.Rows(0)
            '    'Que haya error si la suma de aportaciones a un punto de una escala base - aportaciones o la aportación es negativa
            'Cambio en reunión 12/11/2010
            'Finalmente no se da error


        End With
        If Len(msMsgErr) > 0 Then Return MSG(12) & aGfCodSIG & vbCrLf & "---------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "DEMANDAS"
    ''' <summary>
    ''' Checks one row of DemandaCons. Under SimGes it validates the pumping and recharge aquifer
    ''' links. For both models it checks six aG fields against fixed bounds and checks the monthly
    ''' series 214.
    ''' </summary>
    Private Function Demanda(ByVal aGfCodSIG As Integer) As String
        Dim drs As DataTable = mCL.LeerTabla("DemandaCons", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)

        With drs.Rows(0)
            If mbEsSG Then
                'Parámetros de bombeo (acuífero y parámetro de contorno - sólo para SimGes)
                If .Item("pAcuBombeo") < -1 Then
                    'Si el ID es menor que -1 cuando importe el código del acuífero tendrá un problema. Este error es general para todas las conexiones
                    Me.RevisaError(TipoResultadoRevision.FaltaDatos, 16)
                ' Aquifer codes -1 and 0 get no further check. Only codes above 0 require the
                ' access element and, when a boundary parameter is set, a non-negative maximum
                ' pumping flow.
                ElseIf .Item("pAcuBombeo") > 0 Then
                    'Acuífero de bombeo y parámetro de contorno.
                    If .Item("pAccElemBombeo") < 0 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 14)
                    If .Item("pParContBombeo") > 0 AndAlso .Item("gtQMaxBombeo") < 0 Then Me.RevisaError(TipoResultadoRevision.Avisos, 15)
                End If

                ' Recharge follows the same pattern: below -1 gives message 17, above 0 needs
                ' pAccElemRecarga >= 0 or gives message 6, and -1 or 0 pass.
                If .Item("pAcuRecarga") < -1 Then
                    Me.RevisaError(TipoResultadoRevision.FaltaDatos, 17)
                ElseIf .Item("pAcuRecarga") > 0 AndAlso .Item("pAccElemRecarga") < 0 Then
                    Me.RevisaError(TipoResultadoRevision.FaltaDatos, 6)
                End If
            End If

            ' Each field that fails its range adds its own warning 18, so up to six can appear for
            ' one demand. aGC2A and aGC10A have wider upper bounds (200 and 1000) than the others
            ' (100).
            If mCF.Entre2(.Item("aGFM"), 0, 100) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 18)
            If mCF.Entre2(.Item("aGFAFM"), 0, 100) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 18)
            If mCF.Entre2(.Item("aGFAFA"), 0, 100) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 18)
            If mCF.Entre2(.Item("aGC1A"), 0, 100) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 18)
            If mCF.Entre2(.Item("aGC2A"), 0, 200) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 18)
            If mCF.Entre2(.Item("aGC10A"), 0, 1000) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 18)

            ' Reads series 214 of this demand by month. Toma reads the same series for its
            ' destination demand and compares it with the intake's own series 210.
            Dim dt As DataTable = mCL.leerSeriDatos("TAuxMensualMedio", aGfCodSIG, 214, "Mes")
            If mCF.DTEntre2(dt, "Valor", 0, -1) = False Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 19)
        End With
        If Len(msMsgErr) > 0 Then Return MSG(13) & aGfCodSIG & vbCrLf & "-------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#End Region
#Region "TOMAS"
    ''' <summary>
    ''' Checks one intake row of TomaDemanda against its origin node anOrig and destination demand
    ''' anDest. The destination must be of type 30, and only then can lb become True, which turns on
    ''' the monthly and annual supply comparison further down under SimGes.
    ''' </summary>
    Private Function Toma(ByVal aGfCodSIG As Integer, ByVal anOrig As Integer, ByVal anDest As Integer) As String
        Dim lb As Boolean = False
        Dim ll As Integer
        Dim drs As DataTable = mCL.LeerTabla("TomaDemanda", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)
        With drs.Rows(0)

            '' Chequea origen del elemento toma comience en:
            '   Embalse, Toma o Aportación
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anOrig, True))
            ' Val turns any non-numeric reply into 0, which then fails the 10/11/12 test with
            ' message 21.
            If ll <> 10 And ll <> 11 And ll <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 21)
            'comprobación: No debe empezar en un nudo toma virtual
            'Ponemos un error sin entrada en txt que recomienda actualizar materiales
            If Val(mCL.sConsultaBD("select NumUser from TAuxEscElem where CodElemento=" & anOrig, True)) < 1 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 53)


            ''Chequea el tipo del destino de la toma
            Dim nd As Integer = anDest
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & nd, True))
            If ll <> 30 Then
                Me.RevisaError(TipoResultadoRevision.ErroresFatales, 22)
            Else
                ' lb is set only when exactly one TAuxEscElem row ends at this demand; with none,
                ' or with two elements ending there, the comparison stays off.
                Dim drsT As DataTable = mCL.dtConsultaBD("select * from TAuxEscElem where NudoDestino=" & nd, True)
                '' Para calcular el precio del agua tiene que ser destino de la demanda de la conexión
                If drsT.Rows.Count = 1 Then lb = True

                ' Under SimGes, a demand that pumps from an aquifer (pAcuBombeo > 0) also turns
                ' the comparison off.
                If mbEsSG And Val(mCL.sConsultaBD("select pAcuBombeo from DemandaCons where CodElemento=" & nd, True)) > 0 Then lb = False
            End If
            If mbEsSG Then
                '' vuelven al elemento aguas abajo
                ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & .Item("pElemRetorno"), True))
                ' Both tests below can fire for the same intake and add message 23 twice. A
                ' positive return coefficient needs a type-90 return element, and so does any
                ' pElemRetorno other than -1.
                If Val(.Item("pCoefRetorno")) > 0 And ll <> 90 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 23)

                If ll <> 90 And .Item("pElemRetorno") <> -1 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 23)

                ' The return and consumption coefficients are summed before the range test, so 0.6
                ' and 0.5 are tested together as 1.1 even though each alone lies between 0 and 1.
                If mCF.Entre2(Val(.Item("pCoefRetorno")) + Val(.Item("pCoefConsumo")), 0, 1.0001) = False Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 54)

                '' Chequea indicador de alarma y curva de alarma
                CompruebaIndAlarm(Val(.Item("gtIndAlarma")), 40, Val(.Item("gtQAnualMensual")))

                ' The alarm check above receives gtQAnualMensual as aModo. When lb is set, each
                ' month's demand value (series 214 of the destination) must not exceed the
                ' intake's series 210 by more than 0.001, and the twelve demand values together
                ' must not exceed gtDotAnual by more than 0.001. With an intake month of 2.0, a
                ' demand of 2.0005 passes and 2.002 gives warning 25.
                If lb Then
                    Dim lDev1 As Double
                    lDev1 = 0
                    ' Both series need at least 12 rows. Toma has no Try, so a shorter series
                    ' throws out of Toma to its caller.
                    Dim drOrig As DataTable = mCL.leerSeriDatos("TAuxMensualMedio", aGfCodSIG, 210, "Mes")
                    Dim drDemD As DataTable = mCL.leerSeriDatos("TAuxMensualMedio", nd, 214, "Mes")
                    lDev1 = 0
                    For ll = 0 To 11
                        If drDemD.Rows(ll).Item("Valor") > 0.001 + drOrig.Rows(ll).Item("Valor") Then Me.RevisaError(TipoResultadoRevision.Avisos, 25)
                        lDev1 = lDev1 + drDemD.Rows(ll).Item("Valor")
                    Next
                    If lDev1 > 0.001 + .Item("gtDotAnual") Then Me.RevisaError(TipoResultadoRevision.Avisos, 26)
                End If
            End If

        End With


        If Len(msMsgErr) > 0 Then Return MSG(20) & aGfCodSIG & vbCrLf & "------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "TRAMO DE RIO"
    ''' <summary>
    ''' Checks one river reach (types 50 to 54) from Conducciones. Origin and destination must be of
    ''' type 10, 11 or 12, and series 208 must be at least series 209 in every month. Under SimGes,
    ''' subtype 50 then checks flow cost and alarm, 51 checks filtration, and 52 checks its aquifer
    ''' connection and share coefficient. Subtypes 53 and 54 get only the common checks.
    ''' </summary>
    Private Function TramoRio(ByVal aGfCodSIG As Integer, ByVal aTipoTR As Integer, ByVal aNOrig As Integer, ByVal anDest As Integer) As String
        Dim drs As DataTable = mCL.LeerTabla("Conducciones", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)

        Dim dro, drd As DataTable
        With drs.Rows(0)

            '' Origen en embalse, toma o aportación
            Dim lonk As Integer = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & aNOrig, True))
            If lonk <> 10 And lonk <> 11 And lonk <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 21)
            '' Destino embalse o aportación
            lonk = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anDest, True))
            If lonk <> 10 And lonk <> 11 And lonk <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 28)

            '' Chequea caudal normal menor que caudal máximo
            dro = mCL.leerSeriDatos("TAuxMensualMedio", aGfCodSIG, 209, "Mes")
            drd = mCL.leerSeriDatos("TAuxMensualMedio", aGfCodSIG, 208, "Mes")
            ' lonk is reused as the month index. Both series need 12 rows, and each month where
            ' 208 is below 209 adds its own fatal 29.
            For lonk = 0 To 11
                If drd.Rows(lonk).Item("Valor") < dro.Rows(lonk).Item("Valor") Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 29)
            Next
            '''21/04/08 Petición en reunión del 16/04/08
            If mCF.DTEntre2(dro, "Valor", 0, -1) = False Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 19)

            If mbEsSG Then
                If aTipoTR = 50 Then
                    '' Chequea indicador coste de flujo y coste de flujo
                    lonk = .Item("gtIndCosteFlujo")
                    ' Indicator 2 requires a cost within ±2000, or warning 30 is added; 0 and 1
                    ' need no cost; any other value is missing data, message 31.
                    If lonk = 2 Then
                        If mCF.Entre2(.Item("gtCosteFlujo"), -2000, 2000) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 30)
                    ElseIf lonk <> 0 And lonk <> 1 Then
                        Me.RevisaError(TipoResultadoRevision.FaltaDatos, 31)
                    End If
                    '' Chequea indicador de alarma y curva de alarma
                    CompruebaIndAlarm(Val(.Item("gtIndAlarma")), 50)

                ElseIf aTipoTR = 51 Then
                    '' Chequea filtraciones del tramo de río
                    CompruebaFiltracion(Val(.Item("pInfCoefA")), Val(.Item("pInfCoefB")), Val(.Item("pInfCoefC")), Val(.Item("pCodAcuifInfilt")), Val(.Item("pAccElemInfilt")))

                ElseIf aTipoTR = 52 Then
                    '' Chequea las filtraciones al acuífero
                    compruebaAcuiferoConexionTR3(Val(.Item("pCodAcuifInfilt")), Val(.Item("pAccElemInfilt")), Val(.Item("pParControl")))

                    '' Chequea el coeficienteRepartoConAcu esté entre 0 y 1
                    If mCF.Entre2(Val(.Item("coefRepConAcu")), 0, 1) = False Then
                        ' The share sum over the other type-52 reaches is checked only when this
                        ' reach's own coefficient passes the range test.
                        Me.RevisaError(TipoResultadoRevision.ErroresFatales, 33)
                    Else
                        '' Chequea el sumatorio de los repartos en acuífero es 1
                        compruebaAcuiferoSumaRepartosT3(Val(.Item("pCodAcuifInfilt")), Val(.Item("pParControl")))
                    End If
                End If
            End If

        End With
        If Len(msMsgErr) > 0 Then Return MSG(27) & aGfCodSIG & vbCrLf & "--------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "BOMBEO"
    ''' <summary>
    ''' Checks one pumping row from BombeosAdic. The origin must be an aquifer type (110 to 117) and
    ''' the destination of type 10, 11 or 12; then the aquifer link and three value ranges are
    ''' tested. Escenario reaches this only under SimGes, but a direct Elemento call runs it for
    ''' either model.
    ''' </summary>
    Private Function Bombeo(ByVal aGfCodSIG As Integer, ByVal anOrig As Integer, ByVal anDest As Integer) As String
        Dim ll As Integer
        Dim drs As DataTable = mCL.LeerTabla("BombeosAdic", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)

        With drs.Rows(0)
            '' Chequea en origen acuíferos y terminales (contornos)
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anOrig, True))
            If ll < 110 Or ll > 117 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 35)
            '' Chequea en destino embalse, toma o central hidroeléctrica
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anDest, True))
            If ll <> 10 And ll <> 11 And ll <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 28)

            '' Chequea el acuífero y punto de control
            compruebaAcuiferoConexion(anOrig, .Item("pAccElemBombeo"), .Item("pParContBombeo"))

            '' Chequea coste lineal del bombeo
            If mCF.Entre2(.Item("gtNivelSumMax"), 0, 1) = False Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 37)

            '' Chequea caudal máximo del bombeo
            If mCF.Entre2(.Item("gtQMaxBombeo"), 0, -1) = False Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 38)
            '' Chequea prioridad
            If mCF.Entre2(.Item("gtNPrioridad"), -100, 100) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 39)
            ''De dotación mensual medio no hay que comprobar que sea mayor que cero 17/7/09
        End With
        If Len(msMsgErr) > 0 Then Return MSG(34) & aGfCodSIG & vbCrLf & "---------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "RECARGA ARTIFICIAL"
    ''' <summary>
    ''' Checks one artificial recharge row from RecargaArtif, the reverse of Bombeo: origin of type
    ''' 10, 11 or 12 and destination an aquifer type from 110 to 117.
    ''' </summary>
    Private Function Recarga(ByVal aGfCodSIG As Integer, ByVal anOrig As Integer, ByVal anDest As Integer) As String
        Dim ll As Integer
        Dim drs As DataTable = mCL.LeerTabla("RecargaArtif", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)

        With drs.Rows(0)

            '' Origen en embalse, toma o aportación
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anOrig, True))
            If ll <> 10 And ll <> 11 And ll <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 21)
            '' Chequea terminal o acuífero (contornos)
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anDest, True))
            If ll < 110 Or ll > 117 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 35)


            ' Passing -99 as the control point skips that test in compruebaAcuiferoConexion, where
            ' -99 means not given; only the aquifer code and AccElemRecarga are tested.
            compruebaAcuiferoConexion(anDest, .Item("AccElemRecarga"), -99)

            '' Chequea caudal máximo
            If mCF.Entre2(.Item("QMaxRecarga"), 0, -1) = False Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 38)

        End With
        If Len(msMsgErr) > 0 Then Return MSG(40) & aGfCodSIG & vbCrLf & "---------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "CENTRAL HIDRO"
    ''' <summary>
    ''' Checks one hydro plant row from CentralHidro: node types at both ends, the foot-of-dam
    ''' reservoir code, flows against pQMax, and the energy coefficient.
    ''' </summary>
    Private Function CentralHidro(ByVal aGfCodSIG As Integer, ByVal anOrig As Integer, ByVal anDest As Integer) As String
        Dim ll As Integer
        Dim drs As DataTable = mCL.LeerTabla("CentralHidro", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)

        With drs.Rows(0)

            '' Origen en embalse, toma o aportación
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anOrig, True))
            If ll <> 10 And ll <> 11 And ll <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 21)
            '' Destino embalse o aportación
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anDest, True))
            If ll <> 10 And ll <> 11 And ll <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 28)


            '' Chequea el NUDO embalse garantía (o embalse pie presa)
            ll = .Item("pCodEmbalsePie")
            ' pCodEmbalsePie below -1 is missing data. Above 0 it must name a type-12 element, and
            ' then PSBCBC may not exceed pCMinTurb (fatal 48). For -1 and 0 only PSBCBC's own
            ' range is tested (fatal 50).
            If ll < -1 Then
                Me.RevisaError(TipoResultadoRevision.FaltaDatos, 41)
            ElseIf ll > 0 Then
                ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & ll, True))
                If ll <> 12 Then
                    Me.RevisaError(TipoResultadoRevision.ErroresFatales, 41)
                End If
                'select pcmin de la central
                If .Item("PSBCBC") > .Item("pCMinTurb") Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 48)
            ElseIf mCF.Entre2(.Item("PSBCBC"), 0, -1) = False Then
                Me.RevisaError(TipoResultadoRevision.ErroresFatales, 50)
            End If

            '' Chequea el caudal máximo y mínimo de la conducción
            If mCF.Entre2(.Item("pQMax"), 0, -1) = False Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 38)

            '' Chequea rendimiento que deba ser menor de 0.003
            Dim dt As DataTable = mCL.leerSeriDatos("TAuxMensualMedio", aGfCodSIG, 211, "")
            '' Chequea que el caudal equipado sea menor que el caudal máximo de la central
            If mCF.DTEntre2(dt, "Valor", 0, .Item("pQMax")) = False Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 47)
            ' Series 211 is read unordered, and the whole series gets one range test against 0 and
            ' pQMax, so it adds at most one fatal 47.
            If mCF.Entre2(.Item("pCoefEnergia"), 0, 0.003) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 49)

            ' The alarm check runs only for indicators above 0, so a value below -1 never reaches
            ' the warning CompruebaIndAlarm would give for it.
            If .Item("gtIndAlarma") > 0 Then CompruebaIndAlarm(.Item("gtIndAlarma"), 80)
        End With
        If Len(msMsgErr) > 0 Then Return MSG(40) & aGfCodSIG & vbCrLf & "---------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "RETORNO"
    ''' <summary>
    ''' Checks one return element from ElemRetorno: its destination must be of type 10, 11 or 12, or
    ''' fatal 28 is added.
    ''' </summary>
    Private Function Retorno(ByVal aGfCodSIG As Integer, ByVal anDest As Integer) As String
        Dim ll As Integer
        Dim drs As DataTable = mCL.LeerTabla("ElemRetorno", aGfCodSIG, "")
        If drs.Rows.Count <> 1 Then Return MSG(1)
        With drs.Rows(0)
            '' Chequea destino embalse o toma o central hidroeléctrica
            ll = Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & anDest, True))
            If ll <> 10 And ll <> 11 And ll <> 12 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 28)
        End With
        If Len(msMsgErr) > 0 Then Return MSG(12) & aGfCodSIG & vbCrLf & "---------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "ALARMA"
    ''' <summary>
    ''' Checks one alarm indicator row from IndicAlarma. The whole body is inside a Try, so a failed
    ''' conversion, a null value or a missing column in any step adds fatal 0 and skips the
    ''' remaining steps, while messages already added stay.
    ''' </summary>
    Private Function Alarma(ByVal aGfCodSIG As Integer) As String
        Try
            Dim drs As DataTable = mCL.LeerTabla("IndicAlarma", aGfCodSIG, "")
            If drs.Rows.Count <> 1 Then Return MSG(1)

            With drs.Rows(0)
                Dim ltc As Integer = Val(.Item("tipoCurva"))
                ' Because ltc is an Integer, the bounds 0.9 and 5.1 enclose exactly the whole
                ' numbers 1 to 5.
                If mCF.Entre2(ltc, 0.9, 5.1) = False Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 55)

                Dim lte As Integer = Val(.Item("tipoElemento"))
                ' Only types 12 and 20 are accepted, and every element listed for this indicator
                ' in TAuxIAEmbalses must then have that same type.
                If lte <> 12 And lte <> 20 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 56)

                Dim drs2 As DataTable = mCL.LeerTabla("TAuxIAEmbalses", aGfCodSIG, "")
                If compruebaIAEmbalseAportacion(lte, drs2) = False Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 56)

                ' Only indicators of type 20 need mesesAportacion of at least 1.
                If lte = 20 And .Item("mesesAportacion") < 1 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 75)

                ' Warning 78 comes from missing volume and coefficient rows for the curve type;
                ' CompruebaIAVolCoef decides which months are required.
                If CompruebaIAVolCoef(aGfCodSIG, ltc) = False Then Me.RevisaError(TipoResultadoRevision.Avisos, 78)

            End With
        Catch ex As Exception
            Me.RevisaError(TipoResultadoRevision.ErroresFatales, 0)
        End Try

        If Len(msMsgErr) > 0 Then Return MSG(12) & aGfCodSIG & vbCrLf & "---------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "ACUIFERO"
    ''' <summary>
    ''' Checks one aquifer (types 110 to 117). The Acuiferos row must exist exactly once, and the
    ''' number of control parameters defined for it is compared with the number its type expects.
    ''' </summary>
    Private Function Acuifero(ByVal aGfCodSIG As Integer, ByVal aTipo As Integer) As String
        Dim rs As DataTable = mCL.LeerTabla("Acuiferos", aGfCodSIG, "")
        If rs.Rows.Count <> 1 Then Return MSG(1)

        With rs.Rows(0)
        End With

        Call AcuiferosRevisaParamControl(aGfCodSIG, aTipo)

        If Len(msMsgErr) > 0 Then Return MSG(51) & aGfCodSIG & vbCrLf & "---------------------" & vbCrLf & msMsgErr
        Return ""
    End Function
#End Region
#Region "FUNCIONES AUXILIARES"
    ''' <summary>
    ''' Returns True when every element listed in aDT by gtCodEmbalse has CodTipoElem equal to
    ''' aTipo; an empty table also returns True. Unlike the other type lookups, the reply is not
    ''' wrapped in Val, so a reply that cannot convert to Integer throws, and Alarma turns that into
    ''' fatal 0.
    ''' </summary>
    Private Function compruebaIAEmbalseAportacion(ByVal aTipo As Integer, ByVal aDT As DataTable) As Boolean
        Dim lb As Boolean = False
        Dim dr As DataRow
        Dim llce As Integer
        Dim llco As Integer
        For Each dr In aDT.Rows
            llce = dr.Item("gtCodEmbalse")
            llco = mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & llce, True)
            If llco <> aTipo Then lb = True
        Next
        Return Not lb
    End Function
    ''' <summary>
    ''' Checks that TAuxIAVolCoef has rows in the current scenario for the months the curve type
    ''' needs. Types 1 and 4 need only gtMes 1, and type 3 passes if at least one month has rows.
    ''' Every other type needs rows for all twelve months; for example, type 2 with no gtMes 5 rows
    ''' returns False.
    ''' </summary>
    Private Function CompruebaIAVolCoef(ByVal aCod As Integer, ByVal aTipoCurva As Integer) As Boolean
        Dim llM As Integer 'mes sobre el que itera
        Dim llO As Integer 'orden de mesEst 0601..0612
        Dim lb As Boolean = False
        Dim lbOK As Boolean = False
        Dim dt As DataTable
        Dim lsSql As String = "Select * from TAuxIAVolCoef where CodElemento=" _
                               & aCod & " and CodEscenario=" & mCL.Escenario & " and gtMes="

        For llM = 0 To 11
            If aTipoCurva = 1 Or aTipoCurva = 4 Then
                llO = 1
            Else
                ' Maps the loop index to gtMes so months are visited as 10, 11, 12, 1, 2 and on to
                ' 9: llM 0 gives 10, llM 3 gives 1 and llM 11 gives 9.
                llO = IIf(llM < 3, llM + 10, llM - 2)
            End If
            dt = mCL.dtConsultaBD(lsSql & llO & " order by orden", False)
            With dt
                If .Rows.Count > 0 Then
                    If aTipoCurva = 3 Then lbOK = True
                Else
                    lb = True
                End If
            End With
            If aTipoCurva = 1 Or aTipoCurva = 4 Then Exit For
        Next
        ' For type 3, lbOK overrides any missing month found during the loop.
        If lbOK Then lb = False
        Return Not lb
    End Function

    ''' <summary>
    ''' Checks an alarm indicator reference aiInd. Values above 0 must match exactly one IndicAlarma
    ''' row; -1 and 0 mean none and pass; values below -1 give a warning. It always returns an empty
    ''' string, and its results go through RevisaError.
    ''' </summary>
    Private Function CompruebaIndAlarm(ByVal aiInd As Integer, Optional ByVal aTipoElem As Integer = 50, Optional ByVal aModo As Integer = 0) As String
        'el aModo es para el definir ind. alarma en el mes por ind.alar.rio
        If aiInd > 0 Then
            ' Chequea que exista el ind. alarma y la curva de alarma
            Try
                Dim dt As DataTable = mCL.dtConsultaBD("select * from IndicAlarma where CodElemento=" & aiInd, True)
                If dt.Rows.Count <> 1 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 24)
                ' AndAlso stops before Rows(0) unless aTipoElem is 40, so only intake calls can
                ' throw here. With zero rows such a call reports fatal 24 twice, once from the
                ' count test and once from the Catch. Curve types above 3 are rejected only when
                ' aModo is non-zero.
                If aTipoElem = 40 AndAlso dt.Rows(0).Item("tipoCurva") > 3 AndAlso aModo <> 0 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 24)
            Catch ex As Exception
                Me.RevisaError(TipoResultadoRevision.ErroresFatales, 24)
            End Try
        ElseIf aiInd < -1 Then
            Me.RevisaError(TipoResultadoRevision.Avisos, 24)
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Checks filtration coefficients and their aquifer link. Negative A or B gives warning 5. If A
    ''' or B is positive, the aquifer link is checked; if neither is positive but an aquifer code
    ''' above 0 is given, warning 8 is added. A=0, B=-1 with aquifer 7 therefore gives both 5 and 8.
    ''' aiAcE is taken as Object and converted to Integer when passed on.
    ''' </summary>
    Private Function CompruebaFiltracion(ByVal arA As Double, ByVal arB As Double, ByVal arC As Double, ByVal aiAC As Integer, ByVal aiAcE As Object) As String
        '' Chequea filtraciones (acuífero y punto de control)
        If arA < 0 Or arB < 0 Then
            Me.RevisaError(TipoResultadoRevision.Avisos, 5)
        End If
        If arA > 0 Or arB > 0 Then
            compruebaAcuiferoConexion(aiAC, aiAcE)
        ElseIf aiAC > 0 Then
            Me.RevisaError(TipoResultadoRevision.Avisos, 8)
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Checks an aquifer code and, optionally, its access element and control point; -99 in either
    ''' optional value means not given and skips that test. Code -1 means none and passes, 0 gives
    ''' warning 64, and below -1 gives missing data 6. With code 7, aiAcE 0 gives warning 65 and
    ''' aiPC -2 gives message 36.
    ''' </summary>
    Private Function compruebaAcuiferoConexion(ByVal aiAC As Integer, Optional ByVal aiAcE As Integer = -99, Optional ByVal aiPC As Integer = -99) As String
        'Si el acuífero es de aguas superficiales se chequeará que aiAcE=0 ó 1
        'En este caso hay que mostrar warning y debe insertarse en el txt tal cual venga para que el programa interprete
        'que el punto de control de T4 y el elem. hidrodin. están en el mismo acuífero
        If aiAC < -1 Then
            Me.RevisaError(TipoResultadoRevision.FaltaDatos, 6)
        ElseIf aiAC = 0 Then
            Me.RevisaError(TipoResultadoRevision.Avisos, 64)
        ElseIf aiAC > 0 Then
            If aiAcE < 1 And aiAcE <> -99 Then Me.RevisaError(TipoResultadoRevision.Avisos, 65)
            If aiPC < -1 And aiPC <> -99 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 36)
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Checks the aquifer link of a type-52 reach against the aquifer's own type. The type is found
    ''' by scanning the rows of leerTipoEnTAuxEscElem(110, -1); if no row matches, llTipoAcu stays 0
    ''' and Case Else applies.
    ''' </summary>
    Private Function compruebaAcuiferoConexionTR3(ByVal aiAC As Integer, Optional ByVal aiAcE As Object = -99, Optional ByVal aiPC As Object = -99) As String
        'Si el acuífero es de aguas superficiales se chequeará que aiAcE=0 ó 1
        'En este caso hay que mostrar warning y debe insertarse en el txt tal cual venga para que el programa interprete
        'que el punto de control de T4 y el elem. hidrodin. están en el mismo acuífero

        If aiAC < -1 Then
            Me.RevisaError(TipoResultadoRevision.FaltaDatos, 6)
        ElseIf aiAC > 0 Then
            'comprobar el param de contorno posible en cada tipo
            Dim llTipoAcu As Integer
            For Each dr As DataRow In mCL.leerTipoEnTAuxEscElem(110, -1).Rows
                If dr.Item("CodElemento") = aiAC Then
                    llTipoAcu = dr.Item("CodTipoElem")
                    Exit For
                End If
            Next
            ' Expected control parameter by aquifer type: 110 always gives fatal 60; 111, 112 and
            ' 115 need exactly 2; 113 needs exactly 3; 114 needs 1 to 3; 116 needs 2 to 4. Other
            ' types, including no match, need positive values unless the value is -99.
            Select Case llTipoAcu
                Case 110 'Terminal
                    Me.RevisaError(TipoResultadoRevision.ErroresFatales, 60)
                Case 111, 112, 115
                    If aiPC <> 2 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 61)
                Case 113
                    If aiPC <> 3 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 61)
                Case 114
                    If aiPC < 1 Or aiPC > 3 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 61)
                Case 116
                    If aiPC < 2 Or aiPC > 4 Then Me.RevisaError(TipoResultadoRevision.ErroresFatales, 61)
                Case Else
                    If aiPC <= 0 And aiPC <> -99 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 36)
                    If aiAcE <= 0 And aiAcE <> -99 Then Me.RevisaError(TipoResultadoRevision.FaltaDatos, 32)
            End Select
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Sums coefRepConAcu over every type-52 reach in the current scenario that filtrates to the
    ''' same aquifer and control parameter, including the reach being checked. A sum outside 0.99 to
    ''' 1.01 adds warning 59 followed by a breakdown; shares 0.5 and 0.3 append "0.8 =  + name (0.5)
    ''' + name (0.3)".
    ''' </summary>
    Private Sub compruebaAcuiferoSumaRepartosT3(ByVal aiAC As Integer, ByVal aiPC As Integer)
        Dim dr As DataRow
        Dim drs As DataTable
        Dim lf As Single = 0
        Dim lsSql As String = "SELECT TAuxEscElem.NomElem, Conducciones.coefRepConAcu,Conducciones.pParControl"
        lsSql += " FROM TAuxEscElem INNER JOIN Conducciones ON (TAuxEscElem.CodElemento = Conducciones.CodElemento) AND (TAuxEscElem.CodEscenario = Conducciones.CodEscenario)"
        lsSql += " WHERE Conducciones.CodEscenario=" & mCL.Escenario
        lsSql += " AND Conducciones.pCodAcuifInfilt=" & aiAC
        lsSql += " AND Conducciones.pParControl=" & aiPC
        lsSql += " AND TAuxEscElem.CodTipoElem=52"
        drs = mCL.dtConsultaBD(lsSql, False)
        For Each dr In drs.Rows
            lf += Val(dr.Item("coefRepConAcu"))
        Next

        If lf < 0.99 Or lf > 1.01 Then
            Me.RevisaError(TipoResultadoRevision.Avisos, 59)
            msMsgErr += lf & " = "
            For Each dr In drs.Rows
                msMsgErr += " + " & dr.Item("NomElem") & " (" & dr.Item("coefRepConAcu") & ")"
            Next
            msMsgErr += vbCrLf
        End If
    End Sub
    ''' <summary>
    ''' Compares the number of TAuxParCont rows with CodParCont above 0 for this aquifer with the
    ''' number its type expects: 1 for 110, 2 for 111, 112 and 115, and 4 for 114 and 116. Type 113
    ''' expects whatever count is found, so it always passes. Type 117 runs no query and expects 0,
    ''' so it passes too. A type 114 aquifer with 3 rows gives warning 62.
    ''' </summary>
    Private Sub AcuiferosRevisaParamControl(ByVal aiCodAcu As Integer, ByVal aiTipo As Integer)
        Dim lsTxt As String
        Dim dtPCA As DataTable
        Dim llPCTAE As Integer
        Dim llNumPC As Integer
        If aiTipo >= 110 And aiTipo <= 116 Then
            lsTxt = "SELECT * from TAuxParCont where CodEscenario =" & mCL.Escenario & " and CodParCont>0 and CodAcu =" & aiCodAcu
            dtPCA = mCL.dtConsultaBD(lsTxt, False)
            llNumPC = dtPCA.Rows.Count
        End If
        Select Case aiTipo
            Case 110 : llPCTAE = 1
            Case 111, 112, 115 : llPCTAE = 2
            Case 113 : llPCTAE = llNumPC
            Case 114, 116 : llPCTAE = 4
        End Select
        '---el caso que la sume de los pc asociados a las definiciones del acuífero en P.Cont(TAuxParCont) 
        'se menor que el número de PC esperado para cada tipo de elemento.
        If llPCTAE <> llNumPC Then Me.RevisaError(TipoResultadoRevision.Avisos, 62)
    End Sub
    ''' <summary>
    ''' Returns True as soon as any element in adtElem uses aCodE at the end chosen by the flags.
    ''' With abOrigen True, it looks for types 40 to 54, 70 or 80 whose NudoOrigen is aCodE. With
    ''' both flags False, it looks for types 20, 50 to 60, 80 or 90 whose NudoDestino is aCodE. With
    ''' abToma True, only type 40 is matched, by NudoDestino. adtElem is passed ByRef but only read.
    ''' </summary>
    Private Function EsNudoOrigenFinal(ByVal aCodE As Long, ByRef adtElem As DataTable, ByVal abOrigen As Boolean, _
                                            Optional ByVal abToma As Boolean = False) As Boolean
        For Each dw As DataRow In adtElem.Rows
            With dw
                Dim llTipo As Integer = .Item("CodTipoElem")
                If abOrigen Then
                    If (llTipo >= 40 And llTipo <= 54) Or llTipo = 70 Or llTipo = 80 Then
                        If .Item("NudoOrigen") = aCodE Then Return True
                    End If
                ElseIf Not abToma Then
                    If llTipo = 20 Or (llTipo >= 50 And llTipo <= 60) Or llTipo = 80 Or llTipo = 90 Then
                        If .Item("NudoDestino") = aCodE Then Return True
                    End If
                ElseIf llTipo = 40 AndAlso .Item("NudoDestino") = aCodE Then
                    Return True
                End If
            End With
        Next
        Return False
    End Function
    ''' <summary>
    ''' Reports whether two consecutive rows of type atipo share the same NumUser, or the same
    ''' CodElemento for type 100. Only neighbours are compared, so values 3, 3 return True but 3, 5,
    ''' 3 return False, and the result depends on the row order that leerTipoEnTAuxEscElem returns.
    ''' For type 10, repeated zeros are allowed. llC2 starts at -1, so a first row whose value is -1
    ''' also counts as a repeat.
    ''' </summary>
    Private Function repiteNumUser(ByVal atipo As Integer) As Boolean
        Dim llC As Long
        Dim llC2 As Long = -1
        Dim lsTxt As String = "NumUser"
        If atipo = 100 Then lsTxt = "CodElemento"
        Dim dr As DataRow
        Dim dt As DataTable = mCL.leerTipoEnTAuxEscElem(atipo, -1)
        For Each dr In dt.Rows
            With dr
                llC = .Item(lsTxt)
                If llC = llC2 AndAlso (atipo <> 10 Or llC <> 0) Then Return True
                llC2 = llC
            End With
        Next

        Return False
    End Function
    ''' <summary>
    ''' Appends one report entry: severity label, current msElem, the text of message aiTxt, then
    ''' asMas with its own line break if given, then another line break. The severity's numeric
    ''' value indexes lsEt, whose entries 1 to 3 hold labels; index 0 is Nothing and adds no label.
    ''' pInfoErr keeps the highest value seen, relying on the numeric order of the severities.
    ''' </summary>
    Private Sub RevisaError(ByRef aiErr As TipoResultadoRevision, ByRef aiTxt As Integer, Optional ByVal asMas As String = "")
        Dim lsEt(3) As String
        lsEt(1) = "Aviso: "
        lsEt(2) = "Sin definir: "
        lsEt(3) = "Error: "
        msMsgErr = msMsgErr & lsEt(aiErr) & msElem & ": " & MSG(aiTxt)
        If asMas <> "" Then msMsgErr = msMsgErr & asMas & vbCrLf
        msMsgErr += vbCrLf
        If pInfoErr < aiErr Then pInfoErr = aiErr 'solo se modifica si el error es superior
    End Sub
    ''' <summary>
    ''' Looks up the message text for a code through mCF.msg.
    ''' </summary>
    Private Function MSG(ByVal cod As Integer) As String
        Return mCF.msg(cod)
    End Function
#End Region

    ''' <summary>
    ''' Takes the reader used for every table read and query; this constructor is the only place
    ''' that sets mCL.
    ''' </summary>
    Friend Sub New(ByVal aClaseLectura As ClaseLectura)
        mCL = aClaseLectura
    End Sub

End Class
