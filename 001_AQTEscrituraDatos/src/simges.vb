Imports System.IO
Imports System.Text

''' <summary>
''' Escribe los archivos de datos de SIMGES del escenario en su carpeta (carpeta de la base de datos
''' \ Escenario.PathEscenario). EscribeSimges devuelve "" si todo va bien o el texto del error.
'''
''' Archivo de control simges.ctl (nombre fijo: es el primero que abre simges.exe), ISO-8859-1:
'''   VERSION v                                  (Version.Simges)
'''   "NomModelo"
'''   "NomEscenario"
'''   Agnio1 NumAgnios MesInicial
'''   IndEco IndResul IndGraf IndBal IndObj
'''   y un nombre de archivo entre comillas por línea: ArchFis, ArchAport, ArchResul (de Escenario los
'''   dos últimos), ArchEco, ArchRes, ArchAnu, ArchEva, ArchCost, ArchIGR, ArchBal, ArchObj.
'''
''' Archivo físico (ArchivosSimulacion.ArchFis), ISO-8859-1: una sección por tipo de elemento, en este
''' orden: [NUDOS] (tipos 10 a 12), [EMBALSES], [APORTACIONES], [CONDUCCIONES TIPO 1] a
''' [CONDUCCIONES TIPO 5] (tipos 50 a 54), [DEMANDAS], [TOMAS], [RETORNOS], [BOMBEOS], [RECARGAS],
''' [CENTRALES], [ACUIFEROS] (tipos 110 a 117) e [INDICADORES ALARMA]; la última línea es FIN.
''' Cada sección es la cabecera, una línea con el número de elementos y una línea por elemento:
'''   número "nombre" origen destino nLineas campos
''' número: posición del elemento en su sección (orden NumUser; las tomas agrupadas por demanda; los
''' indicadores por CodElemento). origen, destino (NudoOrigen, NudoDestino) y los campos que nombran
''' otro elemento llevan el número de ese elemento en su sección (los nudos y embalses, su número en
''' [NUDOS]; los indicadores, su número en [INDICADORES ALARMA]); 0 es ninguno. Los campos son las
''' columnas de la tabla del elemento en el orden de mSecciones (nulo se escribe 0); en
''' [APORTACIONES] sigue la columna de la serie en el archivo de aportaciones.
''' Tras cada elemento (salvo en [NUDOS]) van nLineas líneas, con dos espacios delante y una etiqueta:
'''   TipoDato y 12 valores de octubre a septiembre (TAuxMensualMedio, TipoDato menor de 1000),
'''   GEOMETRIA cota superficie volumen (embalses, por volumen creciente),
'''   ELEMENTOS y los números de los elementos del indicador (TAuxIAEmbalses),
'''   CURVA mes volumen coeficiente (puntos de la curva del indicador, TAuxIAVolCoef, por mes desde
'''   octubre y por orden),
'''   y en [ACUIFEROS] las filas del acuífero en cada tabla de mTablasAcuif, por el orden de sus campos:
'''   AUTOVALOR índice valor (AcuifAutovalores), ESTADO índice valor (AcuifEstadoInicial), MATRIZ Indice2
'''   acción índice valor (AcuifMatrizdePaso; Indice2 0 acciones, 1 parámetros), ACCION código tipo XG
'''   YG Lx Ly (TAuxAccElem), PARAMETRO código (TAuxParCont), POZO acción x y valor (AcuifAEPozos).
'''
''' Archivo de aportaciones (Escenario.ArchAport), ISO-8859-1, escrito cuando DatosAportacionesSimGes
''' es 1 o 2 (con 3 es el del usuario): "APORTACIONES", unidad, "NomModelo", número de series, nombres
''' entre comillas separados por tabuladores ("Año", "Mes" y las aportaciones en orden NumUser) y una
''' línea por mes desde octubre de Agnio1 (año mes y un valor por serie); la última línea es FIN.
''' </summary>
Public Class simges
    Implements IDisposable

    Friend Const ARCHIVO_CONTROL As String = "simges.ctl"

    Friend mCL As ClaseLectura
    Friend paraGescal, paraSimrisk, paraOptiges As Boolean
    Friend FormateaDecimales As Integer
    Friend OTVersion As Single
    Friend version As Double
    Friend ArchivoAportaciones As String = ""
    Friend NumNudos, NumEmbalses, NumApo, NumCond, NumDem, NumRet As Integer

    Private mCEsc As New clsFunciones
    Private mdrEscenario, mdrArchivos As DataRow
    Private mdtElementos As New Dictionary(Of Integer, DataTable)
    Private mNumero As New Dictionary(Of Integer, Integer)
    Private mNumIndicador As New Dictionary(Of Integer, Integer)
    Private msCodElementos As String = ""
    Private msError As String = ""

    ' tipo, cabecera, tabla, campos (# número de elemento, @ número de indicador), campos de OPTIGES 3
    Private Const CAMPOS_COND As String = "gtIndCosteFlujo,gtCosteFlujo,@gtIndAlarma,gtAccIndA,gtPriQMin,gtVMaxAnual,aNivelFallo,pCotaEntrada,pCotaSalida,pInfCoefA,pInfCoefB,pInfCoefC,#pCodAcuifInfilt,pAccElemInfilt,pParControl,coefRepConAcu"
    Private ReadOnly mSecciones()() As String = { _
        New String() {"10", "NUDOS", "", "CodTipoElem", ""}, _
        New String() {"12", "EMBALSES", "Embalses", "#CodElemento,aVInicial,pQMaxSueltas,#pNVertidos,pInfCoefA,pInfCoefB,pInfCoefC,#pCodAcuifInfilt,pAccElemInfilt,gtNPrioridad,CTApoHMA,CTEvaHMA", ""}, _
        New String() {"20", "APORTACIONES", "Aportacion", "FuenteDatos", ""}, _
        New String() {"50", "CONDUCCIONES TIPO 1", "Conducciones", CAMPOS_COND, "OP_N1,OP_N2,OP_N3"}, _
        New String() {"51", "CONDUCCIONES TIPO 2", "Conducciones", CAMPOS_COND, "OP_N1,OP_N2,OP_N3"}, _
        New String() {"52", "CONDUCCIONES TIPO 3", "Conducciones", CAMPOS_COND, "OP_N1,OP_N2,OP_N3"}, _
        New String() {"53", "CONDUCCIONES TIPO 4", "Conducciones", CAMPOS_COND, "OP_N1,OP_N2,OP_N3"}, _
        New String() {"54", "CONDUCCIONES TIPO 5", "Conducciones", CAMPOS_COND, "OP_N1,OP_N2,OP_N3"}, _
        New String() {"30", "DEMANDAS", "DemandaCons", "#pAcuBombeo,pAccElemBombeo,pParContBombeo,gtQMaxBombeo,#pAcuRecarga,pAccElemRecarga,aGFM,aGFAFM,aGFAFA,aGC1A,aGC2A,aGC10A,aGCUm,aGCU10a,gtCodDTM,gtValUmbPC,@gtIndAlarma", "OP_N1,OP_N2,OP_N3,#OP_ElemRetorno,OP_CoefRetorno,OP_NPrioridad,OP_NivDemBom,OP_NpriBom"}, _
        New String() {"40", "TOMAS", "TomaDemanda", "#pElemRetorno,pCoefRetorno,pCoefConsumo,pCotaToma,gtDotAnual,gtQAnualMensual,gtNPrioridad,@gtIndAlarma,gtIndCosteFlujo,aNivelFallo", ""}, _
        New String() {"90", "RETORNOS", "ElemRetorno", "#pNudoConecta", ""}, _
        New String() {"60", "BOMBEOS", "BombeosAdic", "#pCodAcuifBombeo,pAccElemBombeo,pParContBombeo,gtQMaxBombeo,gtNivelSumMax,gtNPrioridad,gtValUmbPC", "OP_NivDem"}, _
        New String() {"70", "RECARGAS", "RecargaArtif", "#CodAcuifDestino,AccElemRecarga,QMaxRecarga", ""}, _
        New String() {"80", "CENTRALES", "CentralHidro", "#pCodEmbalsePie,pQMax,pQMinTurb,pCoefEnergia,pCMinTurb,PSBCBC,gtNPrioridad,@gtIndAlarma", ""}, _
        New String() {"110", "ACUIFEROS", "Acuiferos", "CodTipoElem,pAlfa,aVInicial,gtValUmbPC,gtContBombeos,VolA_3n,VolB_3n,Tx_rect,Ty_rect,cS_rect,Lx_rect,Ly_rect,AlfaRio", ""}, _
        New String() {"100", "INDICADORES ALARMA", "", "tipoCurva,tipoElemento,tipoAccion,mesesAportacion", ""}}
    ' etiqueta, tabla y campos de las filas de cada acuífero (CodAcu o CodElemento)
    Private ReadOnly mTablasAcuif()() As String = { _
        New String() {"AUTOVALOR", "AcuifAutovalores", "IndiceAutovalor,Valor"}, _
        New String() {"ESTADO", "AcuifEstadoInicial", "IndiceAutovalor,Valor"}, _
        New String() {"MATRIZ", "AcuifMatrizdePaso", "Indice2,CODAcElem,IndiceAutoValor,Valor"}, _
        New String() {"ACCION", "TAuxAccElem", "CODAcElem,TipoAE,XG,YG,Lx,Ly"}, _
        New String() {"PARAMETRO", "TAuxParCont", "CodParCont"}, _
        New String() {"POZO", "AcuifAEPozos", "CODAcElem,x,y,valor"}}
    Private ReadOnly mMeses() As Integer = {10, 11, 12, 1, 2, 3, 4, 5, 6, 7, 8, 9}

    Public Function EscribeSimges(ByVal asBD As String, ByVal aiEscenario As Integer) As String
        Dim sRes As String = IniciaDatos(asBD, aiEscenario)
        If sRes <> "" Then Return sRes
        Try
            leeTauxEscElem()
            If Not compruebaLicencia("SIMGES") Then Return My.Resources.Limites
            Using sw As New StreamWriter(msPathEsc & ARCHIVO_CONTROL, False, Encoding.GetEncoding(28591))
                sw.WriteLine(My.Resources.Etiq_Version & version)
                sw.WriteLine(cCom(mdrEscenario("NomModelo").ToString))
                sw.WriteLine(cCom(mdrEscenario("NomEscenario").ToString))
                sw.WriteLine(Numero(mdrEscenario("Agnio1")) & " " & Numero(mdrEscenario("NumAgnios")) & " " & Numero(mdrArchivos("MesInicial")))
                sw.WriteLine(Numero(mdrArchivos("IndEco")) & " " & Numero(mdrArchivos("IndResul")) & " " & Numero(mdrArchivos("IndGraf")) & " " & _
                             Numero(mdrArchivos("IndBal")) & " " & Numero(mdrArchivos("IndObj")))
                For Each oArchivo As Object In New Object() {mdrArchivos("ArchFis"), mdrEscenario("ArchAport"), mdrEscenario("ArchResul"), _
                        mdrArchivos("ArchEco"), mdrArchivos("ArchRes"), mdrArchivos("ArchAnu"), mdrArchivos("ArchEva"), _
                        mdrArchivos("ArchCost"), mdrArchivos("ArchIGR"), mdrArchivos("ArchBal"), mdrArchivos("ArchObj")}
                    sw.WriteLine(cCom(oArchivo.ToString))
                Next
            End Using
            Using sw As New StreamWriter(msPathEsc & mdrArchivos("ArchFis").ToString, False, Encoding.GetEncoding(28591))
                For Each asSeccion As String() In mSecciones
                    sw.Write(Seccion(CInt(asSeccion(0))))
                Next
                sw.WriteLine("FIN")
            End Using
        Catch ex As Exception
            Return mCEsc.msg(4004) & ex.Message
        End Try
        If Not EscribeAportaciones(asBD, aiEscenario) Then Return mCEsc.msg(4005) & msError
        Return ""
    End Function

    Friend Function IniciaDatos(ByVal asBD As String, ByVal aiEscenario As Integer) As String
        GlobalGescal.Escenario = aiEscenario
        My.Application.ChangeCulture("en-US")
        Try
            mCL = New ClaseLectura(asBD, aiEscenario)
            If Not mCL.AbrirBDA() Then Return My.Resources.Err_AbriendArchi & asBD
            Dim dt As DataTable = mCL.LeerTabla("Escenario")
            If dt.Rows.Count = 0 Then Return My.Resources.Err_NoEscen
            mdrEscenario = dt.Rows(0)
            mdrArchivos = mCL.LeerTabla("ArchivosSimulacion").Rows(0)
            msPathEsc = Path.GetDirectoryName(asBD) & "\" & mdrEscenario("PathEscenario")
            If Right(msPathEsc, 1) <> "\" Then msPathEsc = msPathEsc & "\"
            mNVERSIBD = Val(mCL.sConsultaBD("select BaseDatos from Version"))
            version = Val(mCL.sConsultaBD("select Simges from Version"))
        Catch ex As Exception
            Return mCEsc.msg(4003) & ex.Message
        End Try
        Return ""
    End Function

    Friend Sub leeTauxEscElem()
        Dim dt As DataTable
        Dim iTipo, iCod, nCods As Integer
        mdtElementos.Clear() : mNumero.Clear() : mNumIndicador.Clear()
        msCodElementos = ""
        For Each asSeccion As String() In mSecciones
            iTipo = CInt(asSeccion(0))
            dt = mCL.leerTipoEnTAuxEscElem(iTipo)
            mdtElementos(iTipo) = dt
            For i As Integer = 0 To dt.Rows.Count - 1
                iCod = CInt(dt.Rows(i)("CodElemento"))
                ' los embalses se nombran por su número de nudo
                If iTipo = 100 Then
                    mNumIndicador(iCod) = i + 1
                ElseIf iTipo <> 12 Then
                    mNumero(iCod) = i + 1
                End If
                msCodElementos &= iTipo & " " & (i + 1) & " " & iCod & vbCrLf
                nCods += 1
            Next
        Next
        msCodElementos = "[CODIGOS ELEMENTOS]" & vbCrLf & nCods & vbCrLf & msCodElementos
        NumNudos = Cuenta(10) : NumEmbalses = Cuenta(12) : NumApo = Cuenta(20) : NumDem = Cuenta(30) : NumRet = Cuenta(90)
        NumCond = Cuenta(50) + Cuenta(51) + Cuenta(52) + Cuenta(53) + Cuenta(54)
    End Sub

    Friend Function compruebaLicencia(ByVal programa As String) As Boolean
        Dim lic As New Licencia
        Dim bLicencia As Boolean = lic.Ver(programa)
        If bLicencia Then lic.Limites.conlicencia()
        If lic.compruebaExcedeLimites(Cuenta(12), Cuenta(30), Cuenta(50), Cuenta(51), Cuenta(52), Cuenta(20), Cuenta(110), Cuenta(80), Cuenta(70)) Then Return False
        If bLicencia Then lic.ecoLicencia(msPathEsc)
        Return True
    End Function

    Friend Function EscribeAportaciones(ByVal asBD As String, ByVal aiEscenario As Integer) As Boolean
        Dim dtApo As DataTable
        Dim iCod, iAgnio1, iNumAgnios As Integer
        Dim vSeries()() As Double
        Try
            ArchivoAportaciones = mdrEscenario("ArchAport").ToString
            msError = ArchivoAportaciones
            If ModoAportaciones() = 3 Then Return File.Exists(msPathEsc & ArchivoAportaciones)
            iAgnio1 = CInt(mdrEscenario("Agnio1"))
            iNumAgnios = CInt(mdrEscenario("NumAgnios"))
            dtApo = mCL.leerTipoEnTAuxEscElem(20)
            ReDim vSeries(dtApo.Rows.Count - 1)
            ' se leen todas las series antes de abrir el archivo, que puede ser el origen de alguna
            For i As Integer = 0 To dtApo.Rows.Count - 1
                iCod = CInt(dtApo.Rows(i)("CodElemento"))
                Select Case Val(mCL.LeerTabla("Aportacion", iCod).Rows(0)("FuenteDatos").ToString)
                    Case 1
                        vSeries(i) = mCL.leeTAuxMensual(iNumAgnios, 202, iCod)
                    Case 2
                        vSeries(i) = mCL.leeTAuxMensual(iNumAgnios, 202, iCod, iAgnio1)
                    Case Else
                        vSeries(i) = mCL.leeArchAp(ArchivoAportaciones, iNumAgnios, 202, ColAport(iCod, 202), iAgnio1)
                End Select
            Next
            Using sw As New StreamWriter(msPathEsc & ArchivoAportaciones, False, Encoding.GetEncoding(28591))
                sw.WriteLine("""APORTACIONES""")
                sw.WriteLine("Unidad de volumen: hm3")
                sw.WriteLine(cCom(mdrEscenario("NomModelo").ToString))
                sw.WriteLine(dtApo.Rows.Count)
                sw.Write("""Año""" & vbTab & """Mes""")
                For Each dr As DataRow In dtApo.Rows
                    sw.Write(vbTab & cCom(dr("NomElem").ToString))
                Next
                sw.WriteLine()
                For iMes As Integer = 0 To iNumAgnios * 12 - 1
                    sw.Write(iAgnio1 + (iMes + 9) \ 12 & " " & (iMes + 9) Mod 12 + 1)
                    For i As Integer = 0 To dtApo.Rows.Count - 1
                        sw.Write(" " & vSeries(i)(iMes))
                    Next
                    sw.WriteLine()
                Next
                sw.WriteLine("FIN")
            End Using
            Return True
        Catch ex As Exception
            msError &= ": " & ex.Message
            Return False
        End Try
    End Function

    Friend Function ColAport(ByVal codElemento As Integer, ByVal tipoDato As Integer) As Integer
        Dim filas() As DataRow = mCL.LeerTabla("TAuxArchivos").Select("CodDato=" & codElemento & " AND TipoDato=" & tipoDato)
        If filas.Length = 0 Then Return 0
        Return CInt(Val(filas(0)("Columna").ToString))
    End Function

    Friend Function dame_texto_CodElementos() As String
        Return msCodElementos
    End Function

    Friend ReadOnly Property NumElems() As String
        Get
            Return Cuenta(50) & " " & Cuenta(51) & " " & Cuenta(52) & " " & Cuenta(30) & " " & Cuenta(40) & " " & Cuenta(90) & " " & _
                   Cuenta(70) & " " & Cuenta(20) & " " & Cuenta(110) & " " & Cuenta(60)
        End Get
    End Property

    Friend Function OTEmbalses() As String
        Return Seccion(12)
    End Function
    Friend Function OTAportaciones() As String
        Return Seccion(20)
    End Function
    Friend Function OTConducciones(ByVal k As Integer) As String
        If k > 0 Then Return Seccion(49 + k)
        Return Seccion(50) & Seccion(51) & Seccion(52) & Seccion(53) & Seccion(54)
    End Function
    Friend Function OTDemandas() As String
        Return Seccion(30) & Seccion(40)
    End Function
    Friend Function OTRetornos() As String
        Return Seccion(90)
    End Function
    Friend Function OTRecargas() As String
        Return Seccion(70)
    End Function
    Friend Function OTAcuiferos() As String
        Return Seccion(110)
    End Function
    Friend Function OTBombeos() As String
        Return Seccion(60)
    End Function

    Private Function Cuenta(ByVal iTipo As Integer) As Integer
        Return mdtElementos(iTipo).Rows.Count
    End Function

    Private Function ModoAportaciones() As Integer
        Dim iModo As Integer = 3
        If mNVERSIBD >= 2.7 Then iModo = CInt(Val(mdrEscenario("DatosAportacionesSimGes").ToString))
        If iModo < 1 Or iModo > 3 Then iModo = 3
        Return iModo
    End Function

    Private Function Seccion(ByVal iTipo As Integer) As String
        Dim asSeccion() As String = Array.Find(mSecciones, Function(s) s(0) = iTipo.ToString)
        Dim dt As DataTable = mdtElementos(iTipo)
        Dim sCampos As String = asSeccion(3)
        Dim drTabla As DataRow = Nothing
        Dim sLinea, sLineas As String
        Dim nLineas As Integer
        Dim sb As New StringBuilder("[" & asSeccion(1) & "]" & vbCrLf & dt.Rows.Count & vbCrLf)
        If paraOptiges And OTVersion >= 3 And asSeccion(4) <> "" Then sCampos &= "," & asSeccion(4)
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim dr As DataRow = dt.Rows(i)
            Dim iCod As Integer = CInt(dr("CodElemento"))
            sLinea = (i + 1) & " " & cCom(dr(IIf(iTipo = 100, "gtNombre", "NomElem")).ToString)
            Try
                If asSeccion(2) <> "" Then drTabla = mCL.LeerTabla(asSeccion(2), iCod).Rows(0)
                sLinea &= " " & Valor(dr, drTabla, "#NudoOrigen") & " " & Valor(dr, drTabla, "#NudoDestino")
                sLineas = LineasElemento(iTipo, iCod, nLineas)
                sLinea &= " " & nLineas
                For Each sCampo As String In sCampos.Split(","c)
                    sLinea &= " " & Valor(dr, drTabla, sCampo)
                Next
                If iTipo = 20 Then sLinea &= " " & IIf(ModoAportaciones() = 3, ColAport(iCod, 202), i + 1)
            Catch ex As Exception
                Throw New Exception(sLinea & ": " & ex.Message)
            End Try
            sb.Append(sLinea & vbCrLf & sLineas)
        Next
        Return sb.ToString
    End Function

    Private Function LineasElemento(ByVal iTipo As Integer, ByVal iCod As Integer, ByRef nLineas As Integer) As String
        Dim sb As New StringBuilder
        Dim filas() As DataRow
        Dim dt As DataTable
        Dim iTipoDato As Integer = -1
        nLineas = 0
        If iTipo = 10 Then Return ""
        If iTipo = 100 Then
            sb.Append("  ELEMENTOS")
            For Each dr As DataRow In mCL.LeerTabla("TAuxIAEmbalses", iCod).Rows
                sb.Append(" " & NumeroDe(mNumero, dr("gtCodEmbalse")))
            Next
            sb.Append(vbCrLf)
            nLineas = 1
            dt = mCL.LeerTabla("TAuxIAVolCoef", iCod)
            For Each iMes As Integer In mMeses
                For Each dr As DataRow In dt.Select("gtMes=" & iMes, "orden")
                    sb.Append("  CURVA " & iMes & " " & Numero(dr("gtVolumen")) & " " & Numero(dr("gtCoeficiente")) & vbCrLf)
                    nLineas += 1
                Next
            Next
            Return sb.ToString
        End If
        dt = mCL.LeerTabla("TAuxMensualMedio", iCod)
        For Each dr As DataRow In dt.Select("TipoDato<1000", "TipoDato")
            If CInt(dr("TipoDato")) = iTipoDato Then Continue For
            iTipoDato = CInt(dr("TipoDato"))
            sb.Append("  " & iTipoDato)
            For Each iMes As Integer In mMeses
                filas = dt.Select("TipoDato=" & iTipoDato & " AND Mes=" & iMes)
                sb.Append(" " & If(filas.Length > 0, Numero(filas(0)("Valor")), "0"))
            Next
            sb.Append(vbCrLf)
            nLineas += 1
        Next
        If iTipo = 12 Then
            For Each dr As DataRow In mCL.LeerTabla("TAuxGeomEmb", iCod, "pVolumen,pSuperficie,pCota").Rows
                sb.Append("  GEOMETRIA " & Numero(dr("pCota")) & " " & Numero(dr("pSuperficie")) & " " & Numero(dr("pVolumen")) & vbCrLf)
                nLineas += 1
            Next
        End If
        If iTipo = 110 Then
            For Each asTabla As String() In mTablasAcuif
                dt = mCL.LeerTabla(asTabla(1))
                For Each dr As DataRow In dt.Select(IIf(dt.Columns.Contains("CodAcu"), "CodAcu", "CodElemento") & "=" & iCod, asTabla(2))
                    sb.Append("  " & asTabla(0))
                    For Each sCampo As String In asTabla(2).Split(","c)
                        sb.Append(" " & Numero(dr(sCampo)))
                    Next
                    sb.Append(vbCrLf)
                    nLineas += 1
                Next
            Next
        End If
        Return sb.ToString
    End Function

    Private Function Valor(ByVal drElem As DataRow, ByVal drTabla As DataRow, ByVal asCampo As String) As String
        Dim sCampo As String = asCampo.TrimStart("#"c, "@"c)
        Dim oValor As Object = DBNull.Value
        If drTabla IsNot Nothing AndAlso drTabla.Table.Columns.Contains(sCampo) Then
            oValor = drTabla(sCampo)
        ElseIf drElem.Table.Columns.Contains(sCampo) Then
            oValor = drElem(sCampo)
        End If
        If asCampo.StartsWith("#") Then Return NumeroDe(mNumero, oValor).ToString
        If asCampo.StartsWith("@") Then Return NumeroDe(mNumIndicador, oValor).ToString
        Return Numero(oValor)
    End Function

    Private Function NumeroDe(ByVal aNumeros As Dictionary(Of Integer, Integer), ByVal aCod As Object) As Integer
        Dim iNum As Integer
        If aNumeros.TryGetValue(CInt(Val(aCod.ToString)), iNum) Then Return iNum
        Return 0
    End Function

    Private Function Numero(ByVal aValor As Object) As String
        If IsDBNull(aValor) Then Return "0"
        If TypeOf aValor Is Boolean Then Return IIf(aValor, "1", "0")
        If FormateaDecimales > 0 And (TypeOf aValor Is Single Or TypeOf aValor Is Double) Then Return mCEsc.Formato(aValor, FormateaDecimales)
        Return aValor.ToString
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                If mCL IsNot Nothing AndAlso mCL.MiConexion IsNot Nothing Then mCL.MiConexion.Close()
                My.Application.ChangeCulture(GlobalGescal.OriginalCulture)
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' Visual Basic agrega este código para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
