' Generates the input files for a Gescal quality simulation of one scenario in a database, after
' first running the simges writer for that same scenario. GenerarDatosGesCal runs a fixed
' sequence: it sets the scenario folder and both version numbers in GlobalGescal, writes
' GesArch.cal, makes sure a coefficient file exists, writes the general quality data file through
' CE, then, for databases at version 2.5 or later, the monthly inflow quality file, and finally
' tablaCal.dir2 through the nested DatosPostProcesos. The constructor clears the GlobalGescal
' flags ModTemp, ModOD, ModNitrogeno and ModFito, reading the general data sets them, and later
' steps use them to choose which series to write. The constructor also forces the en-US culture
' for number formatting, and Dispose restores GlobalGescal.OriginalCulture.
Imports System.IO

Public Class EscrituraGescal
    Implements IDisposable

    Private CL As ClaseLectura
    Private CE As ClaseEscrituraGesCal

    Dim FicheroResul As String
    Dim DatGeneral As DataTable
    Dim DatTemperatura As DataTable
    Dim DatElem As DataTable
    Dim DatCont1Orden As DataTable
    Dim DatGeneralCont1Orden As DataTable

    Dim DatModOxigDisuelto As DataTable
    Dim DatGeneralConducc As DataTable
    Dim DatGeneralEmbal As DataTable
    Dim DatCargaContDifusa As DataTable
    Dim DatAcuiferos As DataTable
    Dim DatDepuracion As DataTable
    Dim DatIndicadores As DataTable
    Dim DatTAuxUmbralAlarm As DataTable
    Dim DatCurvasTemp As DataTable
    ''' <summary>
    ''' Number of rows in mdtApInt, which holds the scenario elements of type 20. It sizes miOrigAp,
    ''' msNoms and the inflow columns in each series block.
    ''' </summary>
    Dim mNApint As Integer
    Dim mdtApInt As DataTable
    ''' <summary>
    ''' One entry per row of mdtApInt, filled by EscribeDatosAportaciones_DefOrigen: the quality
    ''' data source of each inflow, with 3 meaning the series is read from a file.
    ''' </summary>
    Dim miOrigAp() As Integer
    Dim msNoms() As String
    ''' <summary>
    ''' Count of contaminants with IdCont above 9, and the used length of miCont1orden. It starts at
    ''' 0 when the instance is created, and only EscribeDatosAportaciones adds to it.
    ''' </summary>
    Dim mnCont1orden As Integer = 0
    Dim msInfoEstado As String
    ''' <summary>
    ''' Kept after escribeDatosSimges so that EscribeDatosGenerales can later write its element-code
    ''' text into the quality file.
    ''' </summary>
    Dim EscSimges As simges
    Public Sub New()
        ' These flags are only ever set to True in EscribeDatosGenerales, so clearing them here
        ' keeps an earlier run from leaking module switches into this one.
        GlobalGescal.ModNitrogeno = False
        GlobalGescal.ModFito = False
        GlobalGescal.ModTemp = False
        GlobalGescal.ModOD = False
        msInfoEstado = ""
        ' With en-US, numbers are written and parsed with a dot as the decimal separator. This
        ' also affects the CType to Single on the version strings in GenerarDatosGesCal.
        My.Application.ChangeCulture("en-US")
    End Sub
    ''' <summary>
    ''' Genera las tablas necesarias para una simulación de Calidad. Y los archivos
    ''' necesarios para Gescal
    ''' </summary>
    Function GenerarDatosGesCal(ByVal NombreBDA As String, ByVal CodEscenario As Integer) As Integer
        ' SimulaOptiges only changes the last two lines of GesArch.cal. It is unrelated to the
        ' local variable of the same name in EscribeDatosAportaciones.
        Dim mbParaOptiges As Boolean = False
        CL = New ClaseLectura(NombreBDA, CodEscenario)
        CL.AbrirBDA()
        Dim mdtEscen As DataTable = CL.dtConsultaBD("select * from Escenario where CodEscenario=" & CodEscenario)
        If mdtEscen.Rows.Count = 0 Then
            CL.CerrarBDA()
            ' The database is closed before throwing, so a missing scenario row does not leave it
            ' open.
            Throw New Exception(My.Resources.Err_NoEscen)
        End If
        If CType(mdtEscen.Rows(0)("SimulaOptiges"), Boolean) Then
            mbParaOptiges = True
        End If
        ' The simges step must come first, because EscSimges is used again at the end of
        ' EscribeDatosGenerales.
        If Not escribeDatosSimges(NombreBDA, CodEscenario) Then
            CL.CerrarBDA()
            Return 0
        End If
        ' The scenario folder is relative to the database's folder, and a trailing backslash is
        ' added, so a database in folder D with PathEscenario Esc1 gives D\Esc1\. Every file name
        ' below is appended directly to this path.
        GlobalGescal.msPathEsc = Path.GetDirectoryName(NombreBDA) & "\" & mdtEscen.Rows(0)("PathEscenario")
        If Right(GlobalGescal.msPathEsc, 1) <> "\" Then GlobalGescal.msPathEsc = GlobalGescal.msPathEsc & "\"
        ' Both version numbers are stored globally before any file is written, since
        ' escGesArchCal, compruebaArchCoef and the writers branch on them.
        GlobalGescal.mNVERSIBD = CType(CL.sConsultaBD("select BaseDatos from Version"), Single)
        GlobalGescal.mNVERSIGESCAL = CType(CL.sConsultaBD("select Gescal from Version"), Single)
        ' Each failing step closes the database and returns 0. Step 67 does not need this, because
        ' EscribeDatosGenerales closes the database itself.
        If Not escGesArchCal(mbParaOptiges) Then CL.CerrarBDA() : Return 0
        If Not compruebaArchCoef(CodEscenario) Then CL.CerrarBDA() : Return 0
        If Not EscribeDatosGenerales(NombreBDA, CodEscenario) Then Return 0
        ' Databases older than 2.5 get no inflow quality file at all.
        If GlobalGescal.mNVERSIBD >= 2.5 Then
            If Not EscribeDatosAportaciones() Then Return 0
        End If
        Dim mdtp As New DatosPostProcesos
        mdtp.Escribe(CL)
        ' The Boolean True converts to the Integer -1, so callers see -1 on success and 0 on the
        ' failure paths above.
        Return True
    End Function
    
    ''' <summary>
    ''' Runs the simges writer in its paraGescal mode for the same database and scenario, and treats
    ''' an empty error string as success.
    ''' </summary>
    Private Function escribeDatosSimges(ByVal NombreBDA As String, ByVal CodEscenario As Integer) As Boolean

        EscSimges = New simges
        EscSimges.paraGescal = True
        Dim msError As String = EscSimges.EscribeSimges(NombreBDA, CodEscenario)

        If msError = "" Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Reads all quality tables into the fields, sets the module flags from the first row of
    ''' MC_DatosGenerales, counts elements of several type codes, and then writes the quality data
    ''' file named by ArchFCal in the scenario folder. It closes both the file and the database on
    ''' its normal path.
    ''' </summary>
    Private Function EscribeDatosGenerales(ByVal NombreBDA As String, ByVal CodEscenario As Integer) As Integer
        Dim lsFichResul As String
        Dim ContT1 As Integer, ContT2 As Integer, ContT3 As Integer, ContT4 As Integer, ContT5 As Integer, mNumCurvTemp As Integer
        Dim MiAdap As OleDb.OleDbDataAdapter
        Dim dtAux As New DataTable
        Try
            ' The name of the file written below, relative to GlobalGescal.msPathEsc.
            FicheroResul = CL.sConsultaBD("Select ArchFCal from MC_ArchivosSimulacion where " & " CodEscenario=" & CodEscenario)
            DatGeneral = CL.LeerTabla("MC_DatosGenerales", -1, "")
            ' Only the first row of MC_DatosGenerales is used, and a False value leaves a flag as
            ' the constructor set it.
            If CType(DatGeneral.Rows(0)("ModTemper"), Boolean) Then GlobalGescal.ModTemp = True
            If CType(DatGeneral.Rows(0)("ModOD"), Boolean) Then GlobalGescal.ModOD = True
            If CType(DatGeneral.Rows(0)("ModNitrogeno"), Boolean) Then GlobalGescal.ModNitrogeno = True
            If CType(DatGeneral.Rows(0)("ModFito"), Boolean) Then GlobalGescal.ModFito = True

            DatTemperatura = CL.LeerTabla("MC_Temperatura", -1, "")
            DatElem = CL.LeerTabla("TAuxEscElem", -1, "")
            DatCont1Orden = CL.LeerTabla("MC_ctmt1orden", -1, "")
            DatGeneralCont1Orden = CL.LeerTabla("MCDatosGeneralesContaminantes", -1, "IdCont")
            DatModOxigDisuelto = CL.LeerTabla("MC_OxigenoDisuelto", -1, "")

            DatGeneralConducc = CL.LeerTabla("MC_DGConducciones", -1, "")
            DatGeneralEmbal = CL.LeerTabla("MC_DGEmbalses", -1, "")
            DatCargaContDifusa = CL.LeerTabla("MC_TAuxCargaContDifusa", -1, "")
            DatAcuiferos = CL.LeerTabla("MC_CondInicial", -1, "")
            DatDepuracion = CL.LeerTabla("MC_Depuracion", -1, "")
            DatIndicadores = CL.LeerTabla("MC_alarmas", -1, "")
            DatTAuxUmbralAlarm = CL.LeerTabla("MC_TAuxUmbralAlarma", -1, "")
            DatCurvasTemp = CL.LeerTabla("MC_curvasModulacion", -1, "")

            ' The five counts ContT1 to ContT5 are the numbers of elements with type codes 50 to
            ' 54. Each query reuses dtAux, which is cleared after reading so that Rows(0) of the
            ' next fill is the new count.
            MiAdap = New OleDb.OleDbDataAdapter("SELECT Count(CodElemento) FROM TAuxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem=50", CL.MiConexion)
            MiAdap.Fill(dtAux)
            ContT1 = CType(dtAux.Rows(0)(0), Integer)
            MiAdap.Dispose()
            dtAux.Clear()


            MiAdap = New OleDb.OleDbDataAdapter("SELECT Count(CodElemento) FROM TAuxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem=51", CL.MiConexion)
            MiAdap.Fill(dtAux)
            ContT2 = CType(dtAux.Rows(0)(0), Integer)
            MiAdap.Dispose()
            dtAux.Clear()


            MiAdap = New OleDb.OleDbDataAdapter("SELECT Count(CodElemento) FROM TAuxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem=52", CL.MiConexion)
            MiAdap.Fill(dtAux)
            ContT3 = CType(dtAux.Rows(0)(0), Integer)
            MiAdap.Dispose()
            dtAux.Clear()


            MiAdap = New OleDb.OleDbDataAdapter("SELECT Count(CodElemento) FROM TAuxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem=53", CL.MiConexion)
            MiAdap.Fill(dtAux)
            ContT4 = CType(dtAux.Rows(0)(0), Integer)
            MiAdap.Dispose()
            dtAux.Clear()


            MiAdap = New OleDb.OleDbDataAdapter("SELECT Count(CodElemento) FROM TAuxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem=54", CL.MiConexion)
            MiAdap.Fill(dtAux)
            ContT5 = CType(dtAux.Rows(0)(0), Integer)
            MiAdap.Dispose()
            dtAux.Clear()

            ' Elements of type 90 are counted here and passed to CE as NumeroRet.
            MiAdap = New OleDb.OleDbDataAdapter("SELECT Count(CodElemento) FROM TauxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem=90", CL.MiConexion)
            MiAdap.Fill(dtAux)
            Dim mNumTomas As Integer = CType(dtAux.Rows(0)(0), Integer)
            MiAdap.Dispose()
            dtAux.Clear()

            ' Number of modulation curves, which is passed to EscribirCurvasTemp together with the
            ' curve table.
            MiAdap = New OleDb.OleDbDataAdapter("SELECT Count(id) FROM MC_curvasModulacion WHERE " & "CodEscenario=" & CodEscenario, CL.MiConexion)
            MiAdap.Fill(dtAux)
            mNumCurvTemp = CType(dtAux.Rows(0)(0), Integer)


            lsFichResul = GlobalGescal.msPathEsc & FicheroResul
            ' CE also gets CL, so the writer can query the open database while it writes.
            CE = New ClaseEscrituraGesCal(lsFichResul)
            CE.refClaseLectura = CL
            CE.AbrirFE()
            ' An error here shows a message and makes the function return False. The results
            ' file and the database are still closed.
            Dim lbOk As Boolean = True
            Try
                CE.ContT1 = ContT1
                CE.ContT2 = ContT2
                CE.ContT3 = ContT3
                CE.ContT4 = ContT4
                CE.ContT5 = ContT5
                ' Type codes 110 to 117 are counted together as NumeroAcu, and type 40 gives
                ' NumeroTom. These are set before any Escribir call that may use them.
                CE.NumeroAcu = CL.sConsultaBD("SELECT Count(CodElemento) FROM TauxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem>=110 AND CodTipoElem<=117")
                CE.NumeroRet = mNumTomas
                CE.NumeroTom = CL.sConsultaBD("SELECT Count(CodElemento) FROM TauxEscElem WHERE " & "CodEscenario=" & CodEscenario & " AND CodTipoElem=40")
                CE.EscribirDatGeneral(DatGeneral)
                If GlobalGescal.mNVERSIGESCAL >= 1.1 Then
                    ' MetodoTemp is passed only for Gescal 1.1 and later. Older versions always
                    ' get method 0.
                    CE.EscribirDatTemperatura(DatTemperatura, DatElem, CType(DatGeneral.Rows(0)("MetodoTemp"), Integer))
                Else
                    CE.EscribirDatTemperatura(DatTemperatura, DatElem, 0)
                End If
                ' The Escribir calls run in this fixed order between AbrirFE and CerrarFE.
                CE.EscribirDatCont1Orden(DatCont1Orden, DatGeneralCont1Orden, DatElem)
                CE.EscribirDatOxigenoDisuelto(DatModOxigDisuelto)
                Dim NumToxicos = 0
                ' Toxic data and the combined initial conditions need Gescal above 1.99 and a
                ' database above 4.99. Otherwise NumToxicos stays 0 and the older EscribirParteV
                ' layout is written.
                If GlobalGescal.mNVERSIGESCAL > 1.99 And GlobalGescal.mNVERSIBD > 4.99 Then
                    NumToxicos = Val(DatGeneral.Rows(0)("NumToxicos"))
                    CE.EscribirDatosToxicos(NumToxicos)
                End If
                CE.EscribirDatGeneralConducc(DatGeneralConducc)
                CE.EscribirDatGeneralEmbal(DatGeneralEmbal)
                If GlobalGescal.mNVERSIGESCAL > 1.99 And GlobalGescal.mNVERSIBD > 4.99 Then
                    CE.EscribirCondInic(NumToxicos, DatGeneralConducc, DatGeneralEmbal, DatCargaContDifusa, DatAcuiferos, DatDepuracion)
                Else
                    CE.EscribirParteV(DatCargaContDifusa, CodEscenario, DatElem, DatAcuiferos, DatDepuracion, 0)
                End If

                CE.EscribirIndicAlarma(DatIndicadores, DatTAuxUmbralAlarm, CodEscenario, DatElem)
                'Modificación curvas de modulación
                CE.EscribirCurvasTemp(DatCurvasTemp, mNumCurvTemp, CodEscenario)
                ' Needs EscSimges from escribeDatosSimges, which is why that step runs before this
                ' function.
                CE.EscribeEsto(EscSimges.dame_texto_CodElementos)
            Catch ex As Exception
                MsgBox(My.Resources.Err_EscrDatosGenCalidad & vbCrLf & ex.Message, MsgBoxStyle.Critical, Nothing)
                lbOk = False
            End Try
            CE.CerrarFE()
            CL.CerrarBDA()
            Return lbOk
        Catch ex As Exception
            MsgBox(My.Resources.Err_EscrDatosGenCalidad & vbCrLf & ex.Message, MsgBoxStyle.Critical, Nothing)
            Return False

        End Try


    End Function
    ''' <summary>
    ''' Writes the monthly inflow quality file named by ArchAport, but only when the database is
    ''' version 2.8 or later and the scenario's DatosAportacionesGescal is 1 or 2. In every other
    ''' case it returns True without writing anything. Any exception results in False.
    ''' </summary>
    Private Function EscribeDatosAportaciones() As Boolean
        Dim mbParaOptiges As Boolean
        Dim mlVersion As Double
        Dim miParaOptiges As Integer = 0
        Dim miCont1orden(0) As Integer
        Dim mdts As DataTable
        Try
            Dim iAgnio1 As Integer
            Dim iNumAgnios As Integer
            Dim lsArchAports As String

            mdts = CL.LeerTabla("Escenario", -1, "")
            mlVersion = GlobalGescal.mNVERSIBD
            If mlVersion >= 2.8F Then
                ' After this check, miParaOptiges is reused only as a loop index.
                miParaOptiges = mdts.Rows(0)("DatosAportacionesGescal")
                mbParaOptiges = IIf(miParaOptiges = 1 Or miParaOptiges = 2, True, False)
            Else
                mbParaOptiges = False
            End If

            If mbParaOptiges Then
                'mNApint es el número de aportaciones totales del área de calidad
                mdtApInt = CL.leerTipoEnTAuxEscElem(20, -1)
                mNApint = mdtApInt.Rows.Count
                iAgnio1 = mdts.Rows(0)("Agnio1")
                iNumAgnios = mdts.Rows(0)("NumAgnios")
                mdts = CL.LeerTabla("MC_DatosGenerales", -1, "")
                lsArchAports = mdts.Rows(0)("ArchAport")
                mdts = CL.LeerTabla("MCDatosGeneralesContaminantes", -1, "")
                ' Contaminants with IdCont above 9 are collected in table order, and the array
                ' grows by one slot for each of them.
                For Each mrow As DataRow In mdts.Rows
                    If mrow("IdCont") > 9 Then
                        ReDim Preserve miCont1orden(mnCont1orden)
                        miCont1orden(mnCont1orden) = mrow("IdCont")
                        mnCont1orden += 1
                    End If
                Next
                ' Sources and short names must be filled before any block is written, because
                ' Escribedatosaportaciones_1cont indexes both arrays by inflow.
                If Not EscribeDatosAportaciones_DefOrigen() Then
                    Return False
                End If
                Dim lswr As New StreamWriter(GlobalGescal.msPathEsc & lsArchAports)
                Using (lswr)
                    lswr.WriteLine("""CALIDAD APORTACIONES""")
                    lswr.WriteLine("""""")
                    lswr.WriteLine("""Datos simulacion""")
                    ' The header line gives the number of inflows and the number of non-toxic
                    ' series. For example, with ModTemp, ModOD and ModNitrogeno set, ModFito clear
                    ' and two contaminants above 9, the second number is 1+2+3+2 = 8.
                    lswr.WriteLine(mNApint & " " & EscribeDatosAportaciones_nCont())
                    ' Blocks are written in this order: temperature (1), contaminants above 9,
                    ' then 2 and 3 under ModOD, 4 to 6 when ModNitrogeno is also set, and 7 to 9
                    ' when ModFito is also set.
                    If GlobalGescal.ModTemp Then Escribedatosaportaciones_1cont(1, iAgnio1, iNumAgnios, lswr, lsArchAports)
                    Dim mTemp As Integer
                    If mnCont1orden > 0 Then
                        For miParaOptiges = 0 To mnCont1orden - 1
                            Escribedatosaportaciones_1cont(miCont1orden(miParaOptiges), iAgnio1, iNumAgnios, lswr, lsArchAports)
                        Next
                    End If
                    If GlobalGescal.ModOD Then
                        Escribedatosaportaciones_1cont(2, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "OD"
                        Escribedatosaportaciones_1cont(3, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "DBO"
                        If GlobalGescal.ModNitrogeno Then
                            Escribedatosaportaciones_1cont(4, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "Norg"
                            Escribedatosaportaciones_1cont(5, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "NH4"
                            Escribedatosaportaciones_1cont(6, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "NO3"
                            If GlobalGescal.ModFito Then
                                Escribedatosaportaciones_1cont(7, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "Fitoplancton"
                                Escribedatosaportaciones_1cont(8, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "Zooplancton"
                                Escribedatosaportaciones_1cont(9, iAgnio1, iNumAgnios, lswr, lsArchAports) ' "Macrofitas"
                            End If
                        End If
                    End If
                    If GlobalGescal.mNVERSIGESCAL > 1.99 Then
                        ' NumToxicos comes from DatGeneral, which EscribeDatosGenerales must
                        ' already have loaded. Toxic n is written as type 1000+n, starting at
                        ' 1001.
                        mTemp = Val(DatGeneral.Rows(0)("NumToxicos"))
                        For miParaOptiges = 0 To mTemp - 1
                            Escribedatosaportaciones_1cont(1001 + miParaOptiges, iAgnio1, iNumAgnios, lswr, lsArchAports)
                        Next
                    End If
                    lswr.Close()
                End Using
            End If

            Return True
        Catch

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Gives the same count of blocks, excluding toxics, as the nested conditions in
    ''' EscribeDatosAportaciones: 1 for ModTemp, 2 for ModOD, 3 more for ModNitrogeno only under
    ''' ModOD, 3 more for ModFito only under ModNitrogeno, plus mnCont1orden.
    ''' </summary>
    Private Function EscribeDatosAportaciones_nCont() As Integer
        Dim liRes As Integer = 0
        If GlobalGescal.ModTemp Then liRes = 1
        If GlobalGescal.ModOD Then
            liRes = liRes + 2
            If GlobalGescal.ModNitrogeno Then
                liRes = liRes + 3
                If GlobalGescal.ModFito Then
                    liRes = liRes + 3
                End If
            End If
        End If
        liRes = liRes + mnCont1orden
        Return liRes
    End Function
    ''' <summary>
    ''' For each inflow, reads its Aportacion row to take the quality data source, and keeps the
    ''' first 10 characters of its name for the column headers. Any exception results in False.
    ''' </summary>
    Private Function EscribeDatosAportaciones_DefOrigen() As Boolean
        Dim ii As Integer
        Dim iCodElem As Integer
        Dim mdt As DataTable
        Dim mlFuente As String
        Try
            ReDim miOrigAp(mNApint - 1)
            ReDim msNoms(mNApint - 1)
            For ii = 0 To mNApint - 1
                iCodElem = mdtApInt.Rows(ii)("CodElemento")
                mdt = CL.LeerTabla("Aportacion", iCodElem, "")
                mlFuente = mdt.Rows(0)("FuenteDatosCalidad").ToString
                ' An empty or -1 source becomes 3, which makes Escribedatosaportaciones_1cont read
                ' that inflow's series from a file.
                If mlFuente = "" Or mlFuente = "-1" Then
                    miOrigAp(ii) = 3
                Else
                    miOrigAp(ii) = Val(mlFuente)
                End If
                msNoms(ii) = Left(mdtApInt.Rows(ii)("NomElem"), 10)
            Next
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes one block for series type aiTipo: a title line, a header of year, month and inflow
    ''' names, one line per month holding one value per inflow, and FIN. APORTA is sized as months
    ''' by inflows, so 2 years and 3 inflows gives 24 by 3.
    ''' </summary>
    Private Function Escribedatosaportaciones_1cont(ByVal aiTipo As Integer, ByVal Agnio1 As Integer, ByVal NumAgnios As Integer, ByVal sW As System.IO.StreamWriter, ByVal lsFile As String) As Boolean
        Dim APORTA(NumAgnios * 12 - 1, mNApint - 1) As Double
        Dim ApTemp(NumAgnios * 12 - 1) As Double
        Dim ii, iAgnio, ib, iCds, imes, iapTipo As Integer
        For ii = 0 To mNApint - 1
            iCds = mdtApInt.Rows(ii)("CodElemento")
            ' Toxic types take their source from FuenteDatosCalidadToxicos of each inflow, rather
            ' than from the per-inflow array filled by DefOrigen.
            If aiTipo >= 1000 Then
                iapTipo = Val(CL.sConsultaBD("select FuenteDatosCalidadToxicos from Aportacion where CodEscenario=" & CL.Escenario & " and CodElemento=" & iCds))
            Else
                iapTipo = miOrigAp(ii)
            End If
            ' Source 1 reads the monthly series without a start year (-1), source 3 reads from a
            ' file, and any other source reads from Agnio1. The database type code is always
            ' 1000+aiTipo, so toxic 1001 is read as 2001.
            Select Case iapTipo
                Case 1
                    ApTemp = CL.leeTAuxMensual(NumAgnios, 1000 + aiTipo, iCds, -1)
                Case 3
                    ApTemp = Escribedatosaportaciones_leeArchAp(lsFile, NumAgnios, aiTipo, ii + 1, Agnio1)
                Case Else
                    ApTemp = CL.leeTAuxMensual(NumAgnios, 1000 + aiTipo, iCds, Agnio1)
            End Select
            For ib = 0 To NumAgnios * 12 - 1
                APORTA(ib, ii) = ApTemp(ib)
            Next
        Next

        ' The block title is the name of data type 1000+aiTipo, passed through GlobalGescal.cCom.
        sW.WriteLine(GlobalGescal.cCom(CL.sConsultaBD("select TipoDato from TAuxTipoDato where CodTipoDato=" & 1000 + aiTipo)))
        sW.Write(GlobalGescal.cCom("AÑO") & " " & GlobalGescal.cCom("MES") & " ")
        For ii = 0 To mNApint - 1
            sW.Write(GlobalGescal.cCom(msNoms(ii)) & " ")
        Next
        sW.WriteLine()
        For ib = 0 To NumAgnios * 12 - 1
            ' Months are labelled so that the first is month 10 of Agnio1. For ib=0, Int(1/12)=0
            ' and 1 Mod 12 = 1, which is not above 3, so the label is month 10 of Agnio1. For
            ' ib=3, the value is 4, above 3, so it becomes month 1 and the year becomes Agnio1+1.
            ' For ib=11, Int(12/12)=1 and 0 Mod gives month 9, so the label is Agnio1+1 again.
            iAgnio = Agnio1 + Int((ib + 1) / 12)
            imes = (ib + 1) Mod 12
            If imes > 3 Then
                imes = imes - 3
                iAgnio += 1
            Else
                imes = imes + 9
            End If
            sW.Write(iAgnio & " " & imes)
            For ii = 0 To mNApint - 1
                sW.Write(" " & APORTA(ib, ii))
            Next
            sW.WriteLine()
        Next
        sW.WriteLine("FIN")
    End Function
    ''' <summary>
    ''' Finds the position that series aiTipo has in the inflow file, then reads it through
    ''' CL.leeArchAp. A counter i runs over the contaminant rows and restarts at 1 at the first
    ''' IdCont above 9. If no row matches aiTipo, isel stays 0.
    ''' </summary>
    Private Function Escribedatosaportaciones_leeArchAp(ByVal lsFile As String, ByVal NumAgnios As Integer, ByVal aiTipo As Integer, ByVal aiApo As Integer, ByVal Agnio1 As Integer) As Double()
        Dim i As Integer = 0
        Dim mprim As Boolean = True
        Dim isel As Integer
        Dim mdt As DataTable = CL.LeerTabla("MCDatosGeneralesContaminantes", -1, "IdCont")
        For Each mrow As DataRow In mdt.Rows
            i += 1
            If mrow("IdCont") > 9 And mprim = True Then
                mprim = False
                i = 1
            End If
            If aiTipo = mrow("IdCont") Then
                ' For a contaminant above 9, the position is its rank among those contaminants,
                ' moved up by one when ModTemp is set. For example, IdCont 10 as the first such
                ' row with ModTemp set gives i=2. For IdCont 9 or below, the row count is shifted
                ' by mnCont1orden-1.
                If aiTipo <= 9 Then
                    isel = i + mnCont1orden - 1
                Else
                    If GlobalGescal.ModTemp Then i += 1
                    isel = i
                End If
                Exit For
            End If
        Next
        Return CL.leeArchAp(lsFile, NumAgnios, isel, aiApo, Agnio1)
    End Function
    ''' <summary>
    ''' Writes GesArch.cal in the scenario folder. It is a header line, then the quoted file names
    ''' from the Escenario, ArchivosSimulacion, MC_DatosGenerales and MC_ArchivosSimulacion tables,
    ''' placed between fixed resource labels. Each table is read from its first row only.
    ''' </summary>
    Private Function escGesArchCal(Optional ByVal abParaOptiges As Boolean = False) As Boolean
        Dim fWriter As StreamWriter
        Try
            Dim mdtEscen As DataTable = CL.LeerTabla("Escenario", -1, "")
            Dim mdtArch As DataTable = CL.LeerTabla("ArchivosSimulacion", -1, "")
            Dim mdtModelo As DataTable = CL.LeerTabla("MC_DatosGenerales", -1, "")
            Dim mdtArchSim As DataTable = CL.LeerTabla("MC_ArchivosSimulacion", -1, "")

            fWriter = New StreamWriter(GlobalGescal.msPathEsc & "GesArch.cal")
            Using (fWriter)
                ' For Gescal above 1, the header is the version label plus the version in 0.0
                ' format, so 2 is written as 2.0.
                If GlobalGescal.mNVERSIGESCAL > 1 Then
                    fWriter.WriteLine(My.Resources.Etiq_Version & GlobalGescal.mNVERSIGESCAL.ToString("0.0"))
                Else
                    fWriter.WriteLine(My.Resources.Gesc_NomArFisic)
                End If

                'Archivo físico
                fWriter.WriteLine("""" & mdtArch.Rows(0)("ArchFis") & """")
                'Archivo resultados
                fWriter.WriteLine("""" & mdtEscen.Rows(0)("ArchResul") & """")
                ' Tabla.txt is always written as a literal name, not read from the database.
                fWriter.WriteLine("""Tabla.txt""")
                fWriter.WriteLine(My.Resources.Gesc_NomArcDatCalidad)
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchFCal") & """")
                fWriter.WriteLine("""" & mdtModelo.Rows(0)("ArchAport") & """")
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchCoef") & """")
                fWriter.WriteLine(My.Resources.Gesc_NomArcResult)
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchCondParc") & """")
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchEmbParc") & """")
                fWriter.WriteLine("""" & mdtModelo.Rows(0)("ArchResul") & """")
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchResultCsv") & """")
                fWriter.WriteLine(My.Resources.Gesc_Calibracion)
                ' The two calibration indicators are written through Val, so a null or non-numeric
                ' value becomes 0.
                fWriter.WriteLine(Val(mdtArchSim.Rows(0)("IndCondCalibr")))
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchCondCalibr") & """")
                fWriter.WriteLine(Val(mdtArchSim.Rows(0)("IndEmbCalibr")))
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchEmbCalibr") & """")
                fWriter.WriteLine(My.Resources.Gesc_ArchivErrores)
                fWriter.WriteLine("""" & mdtArchSim.Rows(0)("ArchErr") & """")

                'Opción altitud
                If GlobalGescal.mNVERSIGESCAL > 1.99 Then
                    ' From Gescal 2 onward, the last two lines name the driving model and its
                    ' version: the version of model 2 for OPTIGES, or the Simges column of Version
                    ' otherwise.
                    If abParaOptiges Then
                        fWriter.WriteLine("OPTIGES")
                        fWriter.WriteLine(CL.sConsultaBD("select Version from Modelos where CodModelo=2"))
                    Else
                        fWriter.WriteLine("SIMGES")
                        fWriter.WriteLine(CL.sConsultaBD("select Simges from Version"))
                    End If
                Else
                    fWriter.WriteLine(My.Resources.Gesc_OpcAltitud)
                    fWriter.WriteLine("0")
                End If

                fWriter.Close()
            End Using


            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Makes sure the coefficient file named in MC_ArchivosSimulacion exists in the scenario
    ''' folder. Only errors raised inside the Try make it return False.
    ''' </summary>
    Private Function compruebaArchCoef(ByVal codEscenario As Integer) As Boolean
        Dim sArchCoef As String = CL.sConsultaBD("select ArchCoef from MC_ArchivosSimulacion where CodEscenario=" & codEscenario)
        Try
            ' Dir returns an empty string when the file is not found. In that case coeftes.cal is
            ' copied from the application folder, and Exit Try skips the format check, since the
            ' copy is taken as already valid.
            If Dir(GlobalGescal.msPathEsc & sArchCoef) = "" Then
                File.Copy(My.Application.Info.DirectoryPath & "\coeftes.cal", GlobalGescal.msPathEsc & sArchCoef)
                Exit Try
            End If
            If GlobalGescal.mNVERSIGESCAL > 1.99 Then
                Dim msStr As String = My.Computer.FileSystem.ReadAllText(GlobalGescal.msPathEsc & sArchCoef)
                ' From Gescal 2 onward, the file must start with <CONSTANTES>. If it does not, the
                ' user is asked, and only Yes overwrites it with the default. No keeps the old
                ' file and still returns True.
                If Left(msStr, 12) <> "<CONSTANTES>" Then
                    If MsgBox(My.Resources.Gesc_archCoef, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, My.Resources.Sim_DatosSimulacion & "GESCAL") = MsgBoxResult.Yes Then
                        File.Copy(My.Application.Info.DirectoryPath & "\coeftes.cal", GlobalGescal.msPathEsc & sArchCoef, True)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(My.Resources.Err_GC_archCoef & vbCrLf & ex.ToString)
            Return False
        End Try

        Return True
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' disposedValue makes the culture restore happen at most once. Without disposing, the
        ' culture is left as it is.
        If Not Me.disposedValue Then
            If disposing Then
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

    ''' <summary>
    ''' Writes tablaCal.dir2 in the scenario folder. Its lines are built by ListaCods for the
    ''' elements of types 50 to 54 (codes 131 to 135) and of type 12, with the type 12 list written
    ''' twice, under codes 130 and 136. Errors are shown in a message box and are not thrown.
    ''' </summary>
    Private Class DatosPostProcesos
        Friend Function Escribe(ByRef aCL As ClaseLectura) As Boolean
            Try
                Dim adt As DataTable
                Dim lsw As New StreamWriter(GlobalGescal.msPathEsc & "tablaCal.dir2")
                Using (lsw)
                    adt = aCL.leerTipoEnTAuxEscElem(50, -1)
                    lsw.Write(ListaCods(adt, 131))
                    adt = aCL.leerTipoEnTAuxEscElem(51, -1)
                    lsw.Write(ListaCods(adt, 132))
                    adt = aCL.leerTipoEnTAuxEscElem(52, -1)
                    lsw.Write(ListaCods(adt, 133))
                    adt = aCL.leerTipoEnTAuxEscElem(53, -1)
                    lsw.Write(ListaCods(adt, 134))
                    adt = aCL.leerTipoEnTAuxEscElem(54, -1)
                    lsw.Write(ListaCods(adt, 135))
                    adt = aCL.leerTipoEnTAuxEscElem(12, -1)
                    lsw.Write(ListaCods(adt, 130))
                    lsw.Write(ListaCods(adt, 136))
                    lsw.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Function
        ''' <summary>
        ''' Builds one tab-separated line per element and series: aTipo, CodElemento, aTipo+370, and
        ''' the series id. For example, aTipo 131, element 7, ModTemp set, pNumContArbi 2 and ModOD
        ''' set gives lines ending 1, 10, 11, 2 and 3, each starting 131, 7, 501.
        ''' </summary>
        Private Function ListaCods(ByVal adt As DataTable, ByVal aTipo As Integer) As String
            Dim mTab As Char = CChar(vbTab)
            Dim listarfs As String = ""
            Dim rr As String = aTipo.ToString & mTab
            Dim lsInt As String
            For Each mrow As DataRow In adt.Rows
                lsInt = rr & mrow("CodElemento") & mTab & (aTipo + 370) & mTab
                If GlobalGescal.ModTemp Then listarfs = listarfs & lsInt & "1" & vbCrLf
                ' Arbitrary contaminants are numbered from 10 upward: ii=1 gives 10 and ii=2 gives
                ' 11. Their count comes from GlobalGescal.pNumContArbi, not from mnCont1orden.
                For ii As Integer = 1 To GlobalGescal.pNumContArbi
                    listarfs = listarfs & lsInt & 9 + ii & vbCrLf
                Next
                If GlobalGescal.ModOD Then listarfs = listarfs & lsInt & "2" & vbCrLf & lsInt & "3" & vbCrLf
                ' Unlike the inflow file, each flag here is tested on its own, so ModNitrogeno
                ' adds 4 to 6 even when ModOD is clear.
                If GlobalGescal.ModNitrogeno Then listarfs = listarfs & lsInt & "4" & vbCrLf & lsInt & "5" & vbCrLf & lsInt & "6" & vbCrLf
                If GlobalGescal.ModFito Then listarfs = listarfs & lsInt & "7" & vbCrLf & lsInt & "8" & vbCrLf & lsInt & "9" & vbCrLf
            Next
            Return listarfs
        End Function
    End Class
End Class
