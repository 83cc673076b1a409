' Reads and writes the data of one scenario held in an OLE DB database file, adding the scenario
' code given to the constructor as a filter to most queries it builds for reading. A caller
' constructs the class with the database path and scenario, calls AbrirBDA to open MiConexion, and
' then uses the readers (LeerTabla, leerTipoEnTAuxEscElem, the consulta helpers) or the writers,
' which open a short-lived second connection built from MiConexion's connection string.
' CopiaApoArchivosaBD is the main pipeline: it finds the scenario's monthly inflow text file,
' works out its first year and length, parses each needed column with leeArchAp and SigValor, and
' rewrites the series in TauxMensualHistor. Monthly arrays are indexed from the first October,
' with twelve slots per year. Option Compare Text makes string comparisons in the class
' case-insensitive.
Option Compare Text

Public Class ClaseLectura

    ''' <summary>
    ''' Model selector passed to CopiaApoArchivosaBD; only SimGes and OPTIGES (handled together) and
    ''' Gescal lead to any copying there, and other values leave the data untouched.
    ''' </summary>
    Enum eModelos
        SimGes = 1
        OPTIGES = 2
        SIMRISK = 3
        OPTIRISK = 4
        MULTIRISK = 5
        Gescal = 6
    End Enum

    ''' <summary>
    ''' Path of the database file; AbrirBDA uses it as the data source, and CopiaApoArchivosaBD
    ''' resolves the scenario folder relative to its directory.
    ''' </summary>
    Public NomFile As String
    ''' <summary>
    ''' Added as the CodEscenario filter or parameter in the reads and series writes below, so the
    ''' rows those methods touch belong to this scenario.
    ''' </summary>
    Public Escenario As Integer ' Código del Escenario seleccionado
    ''' <summary>
    ''' File number reserved by FreeFile in the constructor and released by CerrarBDA.
    ''' </summary>
    Private NumFile As Integer
    ''' <summary>
    ''' Must be assigned by AbrirBDA before any reader runs; the writer methods copy its
    ''' ConnectionString to open their own connection, so they depend on AbrirBDA too.
    ''' </summary>
    Friend MiConexion As OleDb.OleDbConnection

    Public Function AbrirBDA() As Boolean ' Abre una conexión para trabajar con la BD del escenario
        ' Each call replaces any previous connection object; a failed Open shows the resource
        ' message and returns False so the caller can stop, as CopiaApoArchivosaBD does.
        MiConexion = New OleDb.OleDbConnection
        MiConexion.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & NomFile

        Try
            MiConexion.Open()
        Catch e As OleDb.OleDbException
            MsgBox(My.Resources.Err_BD_Aquatool) : Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns the rows of Tabla for the current scenario, optionally narrowed to one CodElemento
    ''' (any value of 0 or more) and sorted by aOrder, which is pasted into the SQL as written. A
    ''' database error is shown to the user and the table is returned anyway instead of throwing.
    ''' </summary>
    Public Function LeerTabla(ByVal Tabla As String, Optional ByVal CodElemento As Integer = -1, Optional ByVal aOrder As String = "") As DataTable

        Dim DT As New DataTable, sTabla As String
        Dim da As OleDb.OleDbDataAdapter

        ' E.g. LeerTabla("Aportacion", 7, "Mes") builds Select * from Aportacion where
        ' CodEscenario=<Escenario> and CodElemento=7 order by Mes.
        sTabla = "Select * from " & Tabla
        If Tabla = "" Then

        Else
            sTabla &= " where CodEscenario=" & Escenario
        End If
        If CodElemento >= 0 Then
            sTabla &= " and CodElemento=" & CodElemento
        End If

        If aOrder <> "" Then
            sTabla &= " order by " & aOrder
        End If

        da = New OleDb.OleDbDataAdapter(sTabla, MiConexion)
        Try : da.Fill(DT)
        Catch e As OleDb.OleDbException
            MsgBox(My.Resources.Err_EnlazarTabla & Tabla)
        End Try
        Return DT
    End Function

    ''' <summary>
    ''' Returns the scenario's TAuxEscElem rows for an element type code, sorted by NumUser; some
    ''' codes stand for a range of types, and code 100 reads IndicAlarma instead.
    ''' </summary>
    Public Function leerTipoEnTAuxEscElem(ByVal codTipo As Integer, Optional ByVal aCodElemD As Integer = -1) As DataTable
        Dim _DT As New DataTable
        Dim da As OleDb.OleDbDataAdapter
        Dim sSQL As String
        If codTipo <> 100 Then ' DataTable de la tabla corresponciente al TipoElem=codTipo
            sSQL = "SELECT * FROM TAuxEscElem WHERE CodEscenario=" & Escenario
            Select Case codTipo
                Case 40 'Conducciones y aportaciones, aCodElemD se utiliza para filtrar conducc por Nudo Dest
                    sSQL &= " AND CodTipoElem=" & codTipo
                    ' With a destination element the query keeps only type-40 rows whose
                    ' NudoDestino is that element and then gets the common ORDER BY NumUser below.
                    If aCodElemD > 0 Then
                        sSQL &= " AND NudoDestino=" & aCodElemD
                    Else
                        Dim dtT As DataTable ' Como el nudo1, solo ha de haer una aportación
                        Dim drT, drFil As DataRow
                        dtT = leerTipoEnTAuxEscElem(30)
                        ' Clone copies only the schema, giving ImportRow matching columns to
                        ' receive the rows of each per-destination table.
                        _DT = dtT.Clone
                        For Each drT In dtT.Rows
                            For Each drFil In leerTipoEnTAuxEscElem(40, drT.Item("CodElemento")).Rows
                                _DT.ImportRow(drFil)
                            Next
                        Next
                        Return _DT ' Es necesario añadir conducciones a Nudo
                    End If
                Case 110 ' Seleccionamos módulos
                    sSQL &= " AND CodTipoElem>=110 AND CodTipoElem<=117"
                Case 10
                    sSQL &= " AND CodTipoElem>=10 AND CodTipoElem<=12"
                Case 55 ' Agrupamos los elementos Tabla Diagrama UD
                    sSQL &= " AND CodTipoElem>=50 AND CodTipoElem<=54 ORDER BY CodTipoElem,NumUser"
                Case Else
                    sSQL &= " AND CodTipoElem=" & codTipo
            End Select
            ' Case 55 already carries its own ORDER BY (type first, then NumUser), so a second one
            ' must not be appended.
            If codTipo <> 55 Then sSQL &= " ORDER BY NumUser"
        Else ' Indicadores de alarma e identificadores de elementos
            sSQL = "SELECT * FROM IndicAlarma WHERE CodEscenario=" & Escenario & " ORDER BY CodElemento"
        End If
        ' Fill errors are not caught here and reach the caller.
        da = New OleDb.OleDbDataAdapter(sSQL, MiConexion)
        da.Fill(_DT)
        Return _DT
    End Function

    ''' <summary>
    ''' Returns the first column of the first row as a string, or an empty string when the query
    ''' fails, yields no row or the value cannot be converted. With abEscenario the text AND
    ''' CodEscenario=? is appended, so asSQL must already end in a WHERE condition; e.g. select
    ''' Titulo from T where CodDato=3 gets Escenario bound as the positional parameter.
    ''' </summary>
    Public Function sConsultaBD(ByVal asSQL As String, Optional ByVal abEscenario As Boolean = False) As String ' Consulta asSQL en la BD que quiere
        Dim _DT As New DataTable
        Dim da As OleDb.OleDbDataAdapter
        Try
            da = New OleDb.OleDbDataAdapter(asSQL & IIf(abEscenario, " AND CodEscenario=?", ""), MiConexion)
            If abEscenario Then da.SelectCommand.Parameters.AddWithValue("@esc", Escenario)
            da.Fill(_DT)
            Return _DT.Rows(0).Item(0)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Builds the query like sConsultaBD but returns the whole table and does not catch errors, so
    ''' callers such as leeTAuxMensual handle them.
    ''' </summary>
    Public Function dtConsultaBD(ByVal asSQL As String, Optional ByVal abEscenario As Boolean = False) As DataTable ' Consulta asSQL en la BD que quiere
        Dim _DT As New DataTable
        Dim da As OleDb.OleDbDataAdapter

        da = New OleDb.OleDbDataAdapter(asSQL & IIf(abEscenario, " AND CodEscenario=?", ""), MiConexion)
        If abEscenario Then da.SelectCommand.Parameters.AddWithValue("@esc", Escenario)
        da.Fill(_DT)
        Return _DT

    End Function

    ''' <summary>
    ''' OLE DB parameters are positional, so the three AddWithValue calls must stay in the order of
    ''' the ? marks: scenario, element, data type.
    ''' </summary>
    Public Function leerSeriDatos(ByVal aTabla As String, ByVal aCod As Integer, ByVal aTipoDato As Integer, ByVal aOrden As String) As DataTable
        Dim _DT As New DataTable
        Dim da As New OleDb.OleDbDataAdapter("select * from " & aTabla & " where CodEscenario=? and CodElemento=? and TipoDato=?" & IIf(aOrden = "", "", " order by " & aOrden), MiConexion)
        da.SelectCommand.Parameters.AddWithValue("@esc", Escenario)
        da.SelectCommand.Parameters.AddWithValue("@cod", aCod)
        da.SelectCommand.Parameters.AddWithValue("@tipo", aTipoDato)
        da.Fill(_DT)
        Return _DT
    End Function

    ''' <summary>
    ''' Releases the file number reserved in the constructor; MiConexion is left as it is.
    ''' </summary>
    Friend Sub CerrarBDA()
        FileClose(NumFile)
    End Sub


    ''' <summary>
    ''' Builds aNumAgnios*12 monthly values from TAuxMensualMedio (one average year, when aAgnio1 is
    ''' negative) or TAuxMensualHistor (real years from aAgnio1), slot 0 being October. Slots start
    ''' at -1 as the missing marker; any slot still -1 at the end, including a stored value of
    ''' exactly -1, makes the method throw with the list of gaps.
    ''' </summary>
    Friend Function leeTAuxMensual(ByVal aNumAgnios As Integer, ByVal aTipo As Integer, ByVal aICodElem As Integer, Optional ByVal aAgnio1 As Integer = -1) As Double()
        'agnio1 implica que sea para cargar los datos del archivo histórico 
        Dim vValor(aNumAgnios * 12 - 1) As Double
        Dim aMes, aAgnio, aI As Integer
        Dim hayError As Boolean
        Dim sError, sNomTabla As String
        Dim dr As DataRow
        Dim DT As DataTable

        For aI = 0 To aNumAgnios * 12 - 1
            vValor(aI) = -1 ' -1 no existe valor
        Next
        Try
            sNomTabla = IIf(aAgnio1 < 0, "TAuxMensualMedio", "TAuxMensualHistor")
            DT = dtConsultaBD("select * from " & sNomTabla & _
            " where CodElemento=" & aICodElem & " and CodEscenario=" & Escenario & _
            " and TipoDato=" & aTipo)
            For Each dr In DT.Rows
                ' Maps calendar month to water-year slot: October (10) gives 0, December gives 2,
                ' January gives 3 and September gives 11.
                aMes = IIf(dr.Item("Mes") > 9, dr.Item("Mes") - 9, dr.Item("Mes") + 3) - 1
                ' Historical rows are kept only from October of aAgnio1 to September of
                ' aAgnio1+aNumAgnios; e.g. with 2 years, January of aAgnio1+1 goes to 1*12+1-10 =
                ' 3 and September of aAgnio1+2 to 2*12+9-10 = 23, the last slot.
                If aAgnio1 > 0 Then
                    aAgnio = dr.Item("Annio")
                    If (aAgnio > aAgnio1 And aAgnio < aAgnio1 + aNumAgnios) Or (aAgnio = aAgnio1 And aMes < 3) _
                        Or (aAgnio = aAgnio1 + aNumAgnios And aMes > 2) Then
                        aMes = (aAgnio - aAgnio1) * 12 + dr.Item("Mes") - 10 'para octubre del primer año vale 0 (se empieza a contar por 0)
                        vValor(aMes) = dr.Item("Valor")
                    End If
                Else
                    vValor(aMes) = dr.Item("Valor")
                End If
            Next
            If aAgnio1 < 0 Then 'Dataset corto, hay que copiar los datos del 1er año a los demás
                ' E.g. with 3 years slot 14 takes slot 2 and slot 26 takes slot 14, so every
                ' December repeats the average December.
                For aI = 12 To aNumAgnios * 12 - 1
                    vValor(aI) = vValor(aI - 12)
                Next
            End If
        Catch ex As Exception
            ' A read error is only reported; the gap check below still runs and throws for
            ' whatever slots remain -1.
            MsgBox(My.Resources.Err_TablaAportac & aICodElem & vbNewLine & vbNewLine & ex.Message)
        End Try
        sError = "Serie " & aICodElem & " falta datos: "
        hayError = False
        For aI = 0 To aNumAgnios * 12 - 1
            If vValor(aI) = -1 Then
                ' Year and month are zero-based slot offsets, e.g. slot 14 is reported as year 1
                ' month 2.
                sError &= "Año " & Int(aI / 12) & " mes " & aI Mod 12 & " ; "
                hayError = True
            End If
        Next
        If hayError Then
            Throw New System.Exception(sError)
        End If
        Return vValor
    End Function

    ''' <summary>
    ''' Parses column aiCol of one block of the inflow file in the scenario folder (MsPathEsc) into
    ''' aNumAgnios*12 slots starting at October of aAgnio1. aTipo 202 means the file has a single
    ''' block; other values select block number aTipo. Slots not found stay 0, and format problems
    ''' end in a message box with the array returned as it is, not an exception.
    ''' </summary>
    Friend Function leeArchAp(ByVal alsFile As String, ByVal aNumAgnios As Integer, ByVal aTipo As Integer, ByVal aiCol As Integer, ByVal aAgnio1 As Integer) As Double()
        ' Funcion que lee el archivo de aportaciones y devuelve un array de números 
        Dim vValor(aNumAgnios * 12 - 1) As Double
        Dim asLinea, sValor As String
        Dim amesT, aI, iTipo, aTipoDato, iNumAportaciones, aNumContamin, alNumLinea As Integer
        Using lectura As New System.IO.StreamReader(MsPathEsc & alsFile)
            Try ' Cabecera
                alNumLinea = 1 : asLinea = lectura.ReadLine
                'aTipoDato <>12 campo acotado necesario para que funcione bien el programa con versiones obsoletas
                If aTipo = 12 And Mid(asLinea, 2, 12) <> "APORTACIONES" And asLinea <> "APORTACIONES" Then GoTo Err_formatoApePor
                alNumLinea += 1 : asLinea = lectura.ReadLine
                alNumLinea += 1 : asLinea = lectura.ReadLine
                If aTipo = 202 Then ' Datos Escenario
                    alNumLinea += 1 : iNumAportaciones = lectura.ReadLine
                Else
                    alNumLinea += 1 : asLinea = lectura.ReadLine
                    iNumAportaciones = Val(SigValor(asLinea))
                    aNumContamin = Val(SigValor(asLinea))
                    If aNumContamin < aTipo Then GoTo Err_Errortipoaportacion
                    ' Each earlier block is consumed up to its line starting with Fin (or end of
                    ' file), leaving the reader at block aTipo.
                    For aI = 1 To aTipo - 1
                        Do
                            alNumLinea += 1 : asLinea = lectura.ReadLine
                            asLinea = Left(asLinea, 3)
                        Loop Until asLinea = "Fin" Or asLinea = "FIN" Or asLinea = "fin" Or lectura.EndOfStream
                    Next
                    alNumLinea += 1 : asLinea = lectura.ReadLine
                End If
                ' aiCol is 1-based, so with 4 series columns an aiCol of 5 is rejected.
                If iNumAportaciones < aiCol Then GoTo Err_FaltanAportaci
                alNumLinea += 1 : asLinea = lectura.ReadLine
                alNumLinea += 1 : asLinea = lectura.ReadLine
                ' Leemos las series
                Do
                    ' Each data row is year, month, then one value per series; here aTipoDato
                    ' holds the year and iTipo the month.
                    aTipoDato = Val(SigValor(asLinea))
                    iTipo = Val(SigValor(asLinea))
                    ' Same October-to-September window as leeTAuxMensual: with aAgnio1 Y, a row Y
                    ' 11 lands in slot 1 and a row Y+1 3 in 12+3-10 = 5; rows outside the window
                    ' are skipped.
                    If aTipoDato > aAgnio1 And aTipoDato < aAgnio1 + aNumAgnios Or aTipoDato = aAgnio1 And iTipo > 9 Or _
                        aTipoDato = aAgnio1 + aNumAgnios And iTipo < 10 Then
                        amesT = (aTipoDato - aAgnio1) * 12 + iTipo - 10 ' para octubre del primer año vale 0 (se empieza a contar por 0)
                        ' Discards the aiCol-1 values before the wanted column, since SigValor
                        ' consumes the line from the left.
                        For aI = 1 To aiCol - 1
                            sValor = SigValor(asLinea)
                        Next
                        ' Pasamos el valor a la tabla de resultados
                        vValor(amesT) = Val(SigValor(asLinea))
                        ' Leemos siguiente linea
                    End If
                    ' Reading stops at end of file or at a line starting with Fin, which closes
                    ' the block.
                    alNumLinea += 1 : asLinea = lectura.ReadLine
                    sValor = Left(asLinea, 3)
                Loop Until asLinea Is Nothing Or sValor = "Fin" Or sValor = "FIN" Or sValor = "fin"
            Catch ex As Exception ' No la usamos en nada
            End Try
            lectura.Close()
        End Using
        ' Reached both on normal completion and after an exception swallowed above, so a parse
        ' error returns the slots filled so far with the rest at 0.
        Return vValor
' Each label is reached by GoTo from inside the Using, which disposes the reader on the way out;
' the message is shown and the array returned as it stands.
Err_formatoApePor:
        MsgBox(My.Resources.Err_FormatoAport)
        Return vValor
Err_Errortipoaportacion:
        MsgBox(My.Resources.Error_superaNumContamAport)
        Return vValor
Err_FaltanAportaci:
        MsgBox(My.Resources.Err_SuperaColumnasDato)
        Return vValor
    End Function

    ''' <summary>
    ''' Removes and returns the next token of aStr, with space, semicolon and tab as separators and
    ''' leading separators skipped. E.g. for 2001 10 5.3 it returns 2001 and leaves the rest from
    ''' the following space in aStr; the last token is returned without shortening aStr, and an
    ''' empty or separator-only string gives an empty string, which Val turns into 0.
    ''' </summary>
    Friend Function SigValor(ByRef aStr As String) As String
        Dim aI As Integer
        Dim asNum As String = "", aCaracter As Char

        For aI = 1 To aStr.Length()
            aCaracter = Mid(aStr, aI, 1)
            If aCaracter = " " Or aCaracter = ";" Or aCaracter = Chr(9) Then
                If Len(asNum) > 0 Then
                    ' The remainder starts at the separator itself, which the next call skips.
                    aStr = Mid(aStr, aI) : Return asNum
                End If
            Else
                asNum &= aCaracter
            End If
        Next
        Return asNum
    End Function

    ''' <summary>
    ''' Copies inflow series from the scenario's text file into TauxMensualHistor for the type-20
    ''' elements, with layout and data types chosen by Modelo. Returns False with dMsg set when the
    ''' database cannot be opened or any step throws; write failures reported by
    ''' escribedatoenTauxMensualHistor are appended to dMsg without changing the True result. A
    ''' ProgressBar named bar1 on frm is updated if present.
    ''' </summary>
    Public Function CopiaApoArchivosaBD(ByRef dMsg As String, ByRef frm As Form, ByVal Modelo As eModelos) As Boolean
        Dim aAgnio1, aAporta, aI, i, NumAgnios, NumApor, aTipoDato, NumContArb As Integer
        Dim EsSimuladaGESCAL As Boolean
        Dim aStr, NomFichApo As String
        Dim DR As DataRow, ValoresApo() As Double
        Dim DT, dtApo, dtTAuxArchivos As DataTable
        Try
            If Not AbrirBDA() Then
                dMsg = My.Resources.Err_AbriendArchi & NomFile
                Return False
            End If
            ' The result always ends with a backslash.
            MsPathEsc = System.IO.Path.GetDirectoryName(NomFile) & "\" & sConsultaBD("Select PathEscenario from Escenario where " & _
                    " CodEscenario=" & Escenario)
            If Right(MsPathEsc, 1) <> "\" Then
                MsPathEsc = MsPathEsc & "\"
            End If
            ' Type-20 rows in NumUser order; in the Gescal branch their position gives the file
            ' column.
            DT = leerTipoEnTAuxEscElem(20) : NumApor = DT.Rows.Count
            ' ArchAport and SimulaGescal are taken from the first row of the scenario's Escenario
            ' table.
            dtApo = LeerTabla("Escenario")
            NomFichApo = dtApo.Rows(0).Item("ArchAport")
            EsSimuladaGESCAL = dtApo.Rows(0).Item("SimulaGescal")

            ' Buscamos la fecha del primer agnio
            If System.IO.File.Exists(MsPathEsc & NomFichApo) Then
                Using Lectura As New System.IO.StreamReader(MsPathEsc & NomFichApo)
                    i = 0
                    Try
                        Do
                            i += 1
                            aStr = Lectura.ReadLine()
                            If i = 6 Then aAgnio1 = SigValor(aStr)
                        Loop Until aStr = "" And i >= 6
                    Catch
                    End Try


                    NumAgnios = (i - 4) / 12
                    Lectura.Close()
                End Using
            End If
            If NumAgnios > 0 Then
                Select Case Modelo
                    Case eModelos.SimGes, eModelos.OPTIGES
                        dtTAuxArchivos = LeerTabla("TAuxArchivos")
                        Try
                            ' The maximum allows three steps per element; a missing control is
                            ' ignored here and below.
                            CType(frm.Controls.Item("bar1"), ProgressBar).Maximum = NumApor * 3
                        Catch ex As Exception
                        End Try
                        For aAporta = 0 To NumApor - 1
                            aI = DT.Rows(aAporta).Item("CodElemento")
                            ' A fresh zero-filled array, so an element without a TAuxArchivos row
                            ' still gets a series of zeros written.
                            ReDim ValoresApo(NumAgnios * 12 - 1)
                            dtApo = LeerTabla("Aportacion", aI)
                            ' The file column is the Columna of the TAuxArchivos row whose CodDato
                            ' equals the element's CodElemento.
                            For Each DR In dtTAuxArchivos.Rows
                                If DR.Item("CodDato") = aI Then
                                    ValoresApo = leeArchAp(NomFichApo, NumAgnios, 202, DR.Item("Columna"), aAgnio1)
                                    Exit For
                                End If
                            Next
                            dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 202, ValoresApo)
                            Try
                                CType(frm.Controls.Item("bar1"), ProgressBar).Value = aAporta
                                Application.DoEvents()
                            Catch ex As Exception
                            End Try
                        Next
                    Case eModelos.Gescal
                        ' Gescal copies only when the scenario is marked as simulated; the flags
                        ' read next decide which blocks the file holds.
                        If EsSimuladaGESCAL Then
                            dtApo = LeerTabla("MC_DatosGenerales")
                            With dtApo.Rows(0)
                                ModTemp = .Item("ModTemper")
                                ModOD = .Item("ModOD")
                                ModNitrogeno = .Item("ModNitrogeno")
                                ModFito = .Item("ModFito")
                                NumContArb = .Item("ModContArbitrarios")
                                NomFichApo = .Item("ArchAport")
                            End With
                            ' aTipoDato counts blocks in file order and the stored TipoDato
                            ' follows it: ModTemp gives 1001, each arbitrary contaminant
                            ' 1000+IdCont, ModOD 1002-1003, ModNitrogeno 1004-1006 only under
                            ' ModOD, ModFito 1007-1009 only under ModNitrogeno. E.g. ModTemp, two
                            ' contaminants and ModOD give blocks 1 to 5 stored as 1001, 1000+first
                            ' IdCont, 1000+second IdCont, 1002, 1003.
                            For aAporta = 0 To NumApor - 1
                                aTipoDato = 0
                                aI = DT.Rows(aAporta).Item("CodElemento")
                                If ModTemp Then
                                    aTipoDato = 1
                                    ' The column is the element's position plus one, not a
                                    ' TAuxArchivos lookup as in the SimGes branch.
                                    ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                    dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1001, ValoresApo)
                                End If
                                If NumContArb > 0 Then
                                    ' IdCont values above 9 in ascending order supply the codes;
                                    ' fewer than NumContArb rows make Rows(i) throw and the whole
                                    ' copy fails.
                                    dtApo = dtConsultaBD("select IdCont from MCDatosGeneralesContaminantes where CodEscenario=" & Escenario & _
                                    " and IdCont>9 order by IdCont")
                                    For i = 0 To NumContArb - 1
                                        aTipoDato = aTipoDato + 1
                                        ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                        dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1000 + dtApo.Rows(i).Item(0), ValoresApo)
                                    Next
                                End If
                                If ModOD Then
                                    aTipoDato = aTipoDato + 1
                                    ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                    dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1002, ValoresApo)
                                    aTipoDato = aTipoDato + 1
                                    ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                    dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1003, ValoresApo)
                                    If ModNitrogeno Then
                                        aTipoDato = aTipoDato + 1
                                        ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                        dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1004, ValoresApo)
                                        aTipoDato = aTipoDato + 1
                                        ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                        dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1005, ValoresApo)
                                        aTipoDato = aTipoDato + 1
                                        ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                        dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1006, ValoresApo)
                                        If ModFito Then
                                            aTipoDato = aTipoDato + 1
                                            ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                            dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1007, ValoresApo)
                                            aTipoDato = aTipoDato + 1
                                            ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                            dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1008, ValoresApo)
                                            aTipoDato = aTipoDato + 1
                                            ValoresApo = leeArchAp(NomFichApo, NumAgnios, aTipoDato, aAporta + 1, aAgnio1)
                                            dMsg &= escribedatoenTauxMensualHistor(aI, aAgnio1, NumAgnios, 1009, ValoresApo)
                                        End If
                                    End If
                                End If
                                Try
                                    CType(frm.Controls.Item("bar1"), ProgressBar).Value = aAporta * 2 + NumApor
                                    Application.DoEvents()
                                Catch ex As Exception
                                End Try
                            Next
                        End If
                End Select
            End If
        Catch ex As Exception
            ' aAporta is the zero-based index of the element being processed when the error
            ' occurred.
            dMsg &= My.Resources.Err_EscrDatosSerie & aAporta
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Replaces one series: deletes the existing rows for element, data type and scenario, then
    ''' inserts one row per slot. Returns an empty string on success or the message of the first
    ''' failed insert, after which later slots are not written and earlier inserts stay.
    ''' </summary>
    Private Function escribedatoenTauxMensualHistor(ByVal lCodApo As Integer, ByVal agnio1 As Integer, ByVal NumAgnios As Integer, _
    ByVal TipoDato As Integer, ByVal Valor() As Double) As String
        Dim com As New OleDb.OleDbCommand(), MiError As String
        Dim aI, annio, mes As Integer, sValor, cad As String

        ' Uses its own connection from MiConexion's string, so AbrirBDA must have assigned
        ' MiConexion first.
        Using MiConexionAux As New OleDb.OleDbConnection(MiConexion.ConnectionString)
            MiConexionAux.Open()
            ' La serie leída sustituye a la que hubiera
            com.CommandText = "delete from TauxMensualHistor where CodElemento=? and TipoDato=? and CodEscenario=?"
            com.Connection = MiConexionAux
            com.Parameters.AddWithValue("@cod", lCodApo)
            com.Parameters.AddWithValue("@tipo", TipoDato)
            com.Parameters.AddWithValue("@esc", Escenario)
            com.ExecuteNonQuery()
            ' The inserts below are built as literal SQL, so the delete's parameters are cleared.
            com.Parameters.Clear()

            For aI = 0 To NumAgnios * 12 - 1
                ' Converts slot to calendar year and month, slot 0 being October of agnio1: slot 3
                ' gives mes 4, turned into January of agnio1+1; slot 11 gives Int(12/12) = 1 and
                ' mes 0, turned into September of agnio1+1; slot 12 gives October of agnio1+1.
                annio = agnio1 + Int((aI + 1) / 12)
                mes = (aI + 1) Mod 12
                If mes > 3 Then
                    mes = mes - 3
                    annio += 1
                Else
                    mes = mes + 9
                End If
                sValor = Valor(aI).ToString
                ' A decimal comma produced by ToString in some cultures becomes a point so the
                ' value reads as a number in the SQL text.
                sValor = sValor.Replace(",", ".")
                cad = "insert into TauxMensualHistor (CodElemento, Annio, Mes, Valor, TipoDato, CodEscenario) " & _
                     "values(" & lCodApo & "," & annio & "," & mes & "," & sValor & "," & TipoDato & "," & Escenario & ")"
                Try
                    com.CommandText = cad
                    com.Connection = MiConexionAux
                    com.ExecuteNonQuery()
                Catch ex As Exception
                    MiError = My.Resources.Err_EscrDats & lCodApo & vbNewLine & ex.Message
                    Return MiError
                End Try
            Next
        End Using
        Return ""
    End Function
    ''' <summary>
    ''' Stores file and scenario only; AbrirBDA must be called before querying.
    ''' </summary>
    Public Sub New(ByVal Nom As String, ByVal esce As Integer)
        NomFile = Nom
        NumFile = FreeFile()
        Escenario = esce
    End Sub

    ''' <summary>
    ''' Inserts every row of aDT into atabla, naming columns by each DataColumn Caption (the column
    ''' name unless changed) and binding values positionally. Null values are replaced by 0 in the
    ''' caller's DataRow itself before binding. A failed row is shown in a message box and the
    ''' remaining rows are still inserted; the returned string is always empty.
    ''' </summary>
    Friend Function escribeDataTable(ByVal atabla As String, _
                   ByVal aDT As DataTable) As String

        Dim cad As String = "", v, lCol As Integer
        Dim sSql, cad2 As String

        ' With columns A and B the text becomes INSERT INTO T(A,B) values( and each row completes
        ' it as ?,?).
        sSql = "INSERT INTO " & atabla & "("
        v = 0
        For Each DC As DataColumn In aDT.Columns
            If v = 0 Then
                v = 1
            Else
                sSql &= ","
            End If
            sSql &= DC.Caption.ToString()
        Next

        sSql &= ") values("
        Dim com As New OleDb.OleDbCommand()
        Using MiConexionAux As New OleDb.OleDbConnection(MiConexion.ConnectionString)
            MiConexionAux.Open()

            lCol = aDT.Columns.Count
            For Each DR As DataRow In aDT.Rows
                cad2 = sSql
                ' The command object is reused, so its parameters are rebuilt for each row.
                com.Parameters.Clear()
                For v = 0 To lCol - 1
                    If v > 0 Then
                        cad2 &= ","
                    End If

                    If IsDBNull(DR(v)) Then
                        DR(v) = 0
                    End If

                    cad2 &= "?"
                    com.Parameters.AddWithValue("@p" & v, DR(v))
                Next
                cad2 &= ")"

                Try
                    com.CommandText = cad2
                    com.Connection = MiConexionAux
                    com.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
            MiConexionAux.Close()
            MiConexionAux.ResetState()
        End Using
        Return cad
    End Function

    ''' <summary>
    ''' Deletes the rows of asTabla whose asFiltro column equals aFiltro, passed as a parameter, and
    ''' returns EjecutaComando's result.
    ''' </summary>
    Friend Function BorraRegistro(ByVal asTabla As String, _
               ByVal asFiltro As String, ByVal aFiltro As Object) As Boolean
        Dim ssql As String = "DELETE From " & asTabla & " WHERE " & _
                            asFiltro & "=?"
        Return EjecutaComando(ssql, aFiltro)
    End Function

    ''' <summary>
    ''' Runs a statement on a separate connection with at most one positional parameter and returns
    ''' False if execution throws; an error while opening the connection is outside the Try and
    ''' reaches the caller.
    ''' </summary>
    Public Function EjecutaComando(ByVal asSentencia As String, Optional ByVal aValor As Object = Nothing) As Boolean
        Dim com As New OleDb.OleDbCommand()
        Using MiConexionAux As New OleDb.OleDbConnection(MiConexion.ConnectionString)
            MiConexionAux.Open()
            Try
                com.CommandText = asSentencia
                com.Connection = MiConexionAux
                If aValor IsNot Nothing Then com.Parameters.AddWithValue("@valor", aValor)
                com.ExecuteNonQuery()
            Catch ex As Exception
                Return False
            End Try
            MiConexionAux.Close()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Returns the Titulo stored in TauxArchivos for CodDato (TipoDato 202) reduced to characters
    ''' allowed in a file name, and writes the result back when anything changed.
    ''' </summary>
    Friend Function leeValidaNombreArchivo(ByVal CodDato As Integer) As String
        Dim aNombre, aCarStr As String
        Dim aCar, aI As Integer
        Dim Cambio As Boolean = False
        Dim sSQL As Object
        leeValidaNombreArchivo = ""
        'leemos el nombre guardado en TAuxArchivos
        aNombre = sConsultaBD("select Titulo from TauxArchivos where CodEscenario=" & Escenario & _
             " and CodDato=" & CodDato & " and TipoDato=202")

        ' sConsultaBD gives an empty string when there is no title or the query fails, which skips
        ' the scan.
        If aNombre.Length > 0 Then
            For aI = 0 To aNombre.Length - 1
                aCarStr = aNombre.Substring(aI, 1)
                aCar = Asc(aCarStr)
                ' Kept characters are ASCII digits, upper- and lower-case letters, backslash,
                ' period, and a colon only as the second character; e.g. my data.txt becomes
                ' mydata.txt and is flagged as changed.
                If (aCar > 47 And aCar < 58) Or (aCar > 64 And aCar < 91) Or (aCar > 96 And aCar < 123) Or _
                    aCar = 92 Or aCar = 46 Or (aCar = 58 And aI = 1) Then
                    leeValidaNombreArchivo &= aCarStr
                Else
                    Cambio = True
                End If
            Next
        End If
        If leeValidaNombreArchivo.Length < 1 Then Cambio = True
        ' A changed or empty name gets CodDato appended, so with CodDato 7 that example becomes
        ' mydata.txt7 and an empty title becomes 7; the result is saved back to Titulo.
        If Cambio Then
            leeValidaNombreArchivo &= CodDato.ToString
            sSQL = "UPDATE TauxArchivos SET Titulo='" & leeValidaNombreArchivo & _
                "' WHERE CodEscenario=" & Escenario & " and CodDato=" & CodDato & " and TipoDato=202"
            EjecutaComando(sSQL)
        End If
    End Function

End Class
