Imports System.Globalization
Imports System.IO
Imports System.Text
Imports AQTEscrituraDatos
Imports Xunit

''' <summary>
''' xUnit builds a new instance for every test, so each test gets its own copy of the template
''' database and its own scenario folder. ModelosTests also builds one to reuse its database, its
''' folder, Inserta, Mensual and Escenario.
''' </summary>
Public Class EscrituraDatosTests

    Friend ReadOnly mBD As String = CopiaPlantilla()
    ''' <summary>
    ''' The folder name is the PathEscenario that Escenario stores, so the writers put their files
    ''' here and Lee reads them from here.
    ''' </summary>
    Friend ReadOnly mCarpeta As String = Path.Combine(Path.GetDirectoryName(mBD), "escenario001")
    ''' <summary>
    ''' Code page 28591 is ISO-8859-1. Files read with it compare correctly only when each accented
    ''' character, as in "Conducción", takes one byte.
    ''' </summary>
    Private ReadOnly mLatin1 As Encoding = Encoding.GetEncoding(28591)
    ''' <summary>
    ''' Month numbers in hydrological-year order, October first. Index i in Mensual becomes month
    ''' mMeses(i), so Function(i) i + 1 gives October 1, January 4 and September 12.
    ''' </summary>
    Private ReadOnly mMeses() As Integer = {10, 11, 12, 1, 2, 3, 4, 5, 6, 7, 8, 9}

    Public Sub New()
        ' The folder must exist before the writers run, and the rejected-scheme test asserts that
        ' it is still empty afterwards.
        Directory.CreateDirectory(mCarpeta)
    End Sub

    ' Inserta una fila en tabla ("Tabla" o "Tabla(columnas)") con los valores como parámetros.
    Friend Sub Inserta(ByVal tabla As String, ByVal ParamArray valores() As Object)
        ' OleDb parameters are positional, so there is one "?" per value, in order: three values
        ' give "values (?,?,?)". When tabla has no column list, the values must follow the table's
        ' full column order.
        Ejecuta(mBD, "insert into " & tabla & " values (" & String.Join(",", Enumerable.Repeat("?", valores.Length)) & ")", valores)
    End Sub

    ' Filas de un elemento como las escriben Data.NewEscElemRow y Data.NewTauxMensualMedio (un valor por mes, de octubre a septiembre).
    Private Sub Elemento(ByVal cod As Integer, ByVal tipo As Integer, ByVal nombre As String, ByVal origen As Integer, ByVal destino As Integer, ByVal numUser As Integer)
        ' The leading 1 is the scenario code, the first column of TAuxEscElem, so every element
        ' built here belongs to scenario 1.
        Inserta("TAuxEscElem", 1, cod, tipo, nombre, origen, destino, numUser)
    End Sub
    ''' <summary>
    ''' Writes twelve TAuxMensualMedio rows for element cod and data type tipo in scenario 1, one
    ''' per month of mMeses, each holding valor(i).
    ''' </summary>
    Friend Sub Mensual(ByVal cod As Integer, ByVal tipo As Integer, ByVal valor As Func(Of Integer, Double))
        For i As Integer = 0 To 11
            Inserta("TAuxMensualMedio", mMeses(i), valor(i), tipo, cod, 1)
        Next
    End Sub

    ''' <summary>
    ''' Every aportación flows into element 3, the first reservoir. Its TAuxArchivos row gives the
    ''' column of the inflow file that holds its series and the name apor{numUser}.txt used by the
    ''' OptiGes writer. Its mean series of type 202 runs from 1 to 12 starting in October, 78 a
    ''' year.
    ''' </summary>
    Private Sub Aportacion(ByVal cod As Integer, ByVal numUser As Integer, ByVal columna As Integer)
        Elemento(cod, 20, "Aportación " & numUser, 0, 3, numUser)
        Inserta("Aportacion", 1, cod, 1, 3, 1)
        Inserta("TAuxArchivos(CodDato,Columna,Titulo,TipoDato,CodEscenario)", cod, columna, "apor" & numUser & ".txt", 202, 1)
        Mensual(cod, 202, Function(i) i + 1)
    End Sub

    Private Sub Embalse(ByVal cod As Integer, ByVal numUser As Integer)
        ' NumUser 2 + numUser numbers the first reservoir 3, after nodes 1 and 2.
        Elemento(cod, 12, "Embalse " & numUser, 0, 0, 2 + numUser)
        Inserta("Embalses", 1000, 2, -2, -1, 0, 0, 1, 1, 0, 0, 3, cod, 1)
        ' Series type 101 is 1000 every month. It comes out as the "  101" line of twelve 1000s
        ' under [EMBALSES].
        Mensual(cod, 101, Function(i) 1000)
        Mensual(cod, 103, Function(i) 0)
        Mensual(cod, 102, Function(i) 0)
        ' Ten zero geometry rows are inserted one after another. The SimGes test rewrites the
        ' first three by offset from their smallest id, which relies on these ids being
        ' consecutive.
        For i As Integer = 1 To 10
            Inserta("TAuxGeomEmb(pCota,pSuperficie,pVolumen,CodElemento,CodEscenario)", 0, 0, 0, cod, 1)
        Next
        Mensual(cod, 121, Function(i) 0)
        Inserta("MC_DGEmbalses", cod, True, False, False, 1, 1, 1, 1, 1, 1, 1, 0, 1, 1, False, 30)
        Inserta("MC_Temperatura(gtCodOrigen,tempBase,numeroCurva,CoefIntercCalor,EpiHipolimnion,CodEscenario)", cod, 20, 1, 1, False, 1)
        Inserta("MC_Temperatura(gtCodOrigen,tempBase,numeroCurva,CoefIntercCalor,EpiHipolimnion,CodEscenario)", cod, 20, 1, 1, True, 1)
    End Sub

    ' Escenario 1 de dos años desde 1980, aportaciones medias: nudos 1 y 2, embalses (3, 9, 10...), la aportación 4 al embalse,
    ' la conducción 5 del embalse al nudo 1, la demanda 6 con su toma 7 desde el nudo 1 y el retorno 8 al nudo 2; temperatura en GESCAL.
    Friend Sub Escenario(Optional ByVal embalses As Integer = 1)
        ' Start year 1980, two years and MesInicial 10 give a span from October 1980 to September
        ' 1982. PathEscenario matches mCarpeta. DatosAportacionesSimGes 1 keeps the mean series;
        ' the Simrisk test changes it to 3 so that the file is read instead.
        Inserta("Escenario(NomModelo,NomEscenario,TipoModelo,CodNudoFinal,ArchTopo,PathEscenario,ArchAport,ArchResul,Agnio1,NumAgnios,SimulaGescal," &
                "DatosAportacionesSimGes,DatosAportacionesGesCal,SimulaSimRisk,DatosAportacionesOptiGes,SimulaOptiges,OTTamOpti,OTNumOpti)",
                "Título", "Escenario", 1, 0, "esquema.tpa", "escenario001", "simges.apo", "salanupp.tmp", 1980, 2, True, 1, 3, True, 1, False, 1, 2)
        ' MesInicial 10 is the third number of the "1980 2 10" line in simges.ctl.
        Inserta("ArchivosSimulacion(CodEscenario,ArchFis,ArchEco,ArchRes,ArchAnu,MesInicial,IndEco,IndResul,IndObj,RKMesInicioSimulacion," &
                "RKAnioInicioSimulacion,RKMesesSimulacion,RKNumeroSimulaciones)", 1, "simges.fis", "simges.eco", "simges.res", "simges.anu", 10, 1, 1, 0, 1, 1981, 12, 10)
        ' The titles "Calidad" and "Prueba" become the first two lines of gescal.dat.
        Inserta("MC_DatosGenerales(CodEscenario,Titulo1,Titulo2,ModTemper,ModContArbitrarios,ModOD,ModNitrogeno,ModFito,ArchAport,ArchResul)",
                1, "Calidad", "Prueba", True, 0, False, False, False, "gescal.apo", "gescal.res")
        ' The second name, coeftes.cal, is the one under which the GesCal tests copy Coeftes.cal
        ' into the scenario folder.
        Inserta("MC_ArchivosSimulacion", 1, "gescal.dat", "coeftes.cal", "cond.res", "emb.res", "gescal.csv", 0, "cond.cal", 0, "emb.cal", "gescal.err")
        ' Copies the template's contaminant rows of scenario 0 into scenario 1. The literal 1
        ' fills the fourth column, so the select list must follow the table's column order.
        Ejecuta(mBD, "insert into MCDatosGeneralesContaminantes select IdCont, NombreContaminante, ValorTectaContaminante, 1, filtroModTemp, " &
                "filtroModOD, filtroModNitrogeno, filtroModFito from MCDatosGeneralesContaminantes where CodEscenario=0")
        Elemento(1, 10, "Nudo 1", 0, 0, 1)
        Elemento(2, 10, "Nudo 2", 0, 0, 2)
        Embalse(3, 1)
        ' Extra reservoirs get codes 9, 10, … (7 + e) and the names Embalse 2, Embalse 3, and so
        ' on. Escenario(3) therefore builds three reservoirs, one more than the demo licence
        ' allows.
        For e As Integer = 2 To embalses
            Embalse(7 + e, e)
        Next
        ' Aportación 4 reads column 1 of the inflow file.
        Aportacion(4, 1, 1)
        ' Conduction 5 goes from element 3, the reservoir, to node 1.
        Elemento(5, 50, "Conducción 1", 3, 1, 1)
        Inserta("Conducciones", 5, 1, -2, -1, 0, 0, 0, 0, 0, 0, 0, 0, 1, DBNull.Value, 1, 0, 0, 1, 50, 70, 90)
        ' The value is 10000 every month. The SimGes test deletes September to check that a
        ' missing month is written as 0.
        Mensual(5, 208, Function(i) 10000)
        Mensual(5, 209, Function(i) 0)
        Inserta("MC_DGConducciones", 5, 1, False, 10, 1000, 50, 2, 0.065, 0.43, 0.585, 0.45, 0, 0, 1, False)
        Inserta("MC_Temperatura(gtCodOrigen,tempBase,numeroCurva,CoefIntercCalor,EpiHipolimnion,CodEscenario)", 5, 20, 1, 1, False, 1)
        Elemento(6, 30, "Demanda 1", 0, 0, 1)
        Inserta("DemandaCons", -1, -1, -1, 100, 75, 50, 30, 15, 1, 0, 3, 0, 6, 1, -2, -2, 0, 8, 10, 50, 70, 90, -1, 0, 1, -1, 0, 0)
        ' The demand is 5 a month, 60 a year. Against 78 of inflow, the SimGes run reports a
        ' balance of 18.
        Mensual(6, 214, Function(i) 5)
        ' The intake runs from node 1 to demand 6, and return 8 runs from demand 6 to node 2.
        Elemento(7, 40, "Toma 1", 1, 6, 1)
        Inserta("TomaDemanda", 8, 0, 1, 0, 0, 1, 0, 0, 7, 1, 0, 1, 0)
        Mensual(7, 210, Function(i) 0)
        Elemento(8, 90, "Retorno 1", 6, 2, 1)
        Inserta("ElemRetorno", "", 2, 8, 1)
    End Sub

    ''' <summary>
    ''' Without an encoding, the file is read as UTF-8.
    ''' </summary>
    Private Function Lee(ByVal archivo As String, Optional ByVal codificacion As Encoding = Nothing) As String()
        Return File.ReadAllLines(Path.Combine(mCarpeta, archivo), If(codificacion, Encoding.UTF8))
    End Function

    <Fact>
    Public Sub CopiaApoArchivosaBDCargaUnArchivoSimGesYAlRepetirloSustituyeLasSeries()
        ' A second aportación, code 11, reads column 2. The file is loaded twice, with factor 1
        ' and then 2, and the second load must replace the series. There are still 48 rows (2
        ' series × 24 months), now carrying the doubled values.
        Escenario()
        Aportacion(11, 2, 2)
        For Each factor As Integer In {1, 2}
            Dim lineas As New List(Of String) From {"""APORTACIONES""", "Unidad de volumen: hm3", """Título""", "2", """Año""" & vbTab & """Mes""" & vbTab & """A1""" & vbTab & """A2"""}
            For k As Integer = 0 To 23
                ' For k = 0: 1980 + 9 \ 12 = 1980, and 9 Mod 12 + 1 = 10. For k = 3 the date is
                ' January 1981. For k = 23: 32 \ 12 = 2 gives 1982, and 32 Mod 12 + 1 = 9. Column
                ' A1 holds factor × (k + 1) and A2 holds factor × (101 + k).
                lineas.Add((1980 + (k + 9) \ 12) & " " & ((k + 9) Mod 12 + 1) & " " & factor * (k + 1) & vbTab & factor * (101 + k))
            Next
            File.WriteAllLines(Path.Combine(mCarpeta, "simges.apo"), lineas)
            Dim msg As String = ""
            Assert.True(New ClaseLectura(mBD, 1).CopiaApoArchivosaBD(msg, New Form, ClaseLectura.eModelos.SimGes))
            Assert.Equal("", msg)
            ' Rows are ordered by element, year and month, so row 24 × block + k holds month k.
            ' Row 3 is January 1981 of element 4. Row 47, which is k = 23 of element 11, holds
            ' factor × 124.
            Dim dt As DataTable = Consulta(mBD, "select CodElemento, Annio, Mes, Valor from TAuxMensualHistor where TipoDato=202 and CodEscenario=1 order by CodElemento, Annio, Mes")
            Assert.Equal(48, dt.Rows.Count)
            Assert.Equal({4.0, 1980, 10, factor * 1}, {CDbl(dt.Rows(0)(0)), CDbl(dt.Rows(0)(1)), CDbl(dt.Rows(0)(2)), CDbl(dt.Rows(0)(3))})
            Assert.Equal({4.0, 1981, 1, factor * 4}, {CDbl(dt.Rows(3)(0)), CDbl(dt.Rows(3)(1)), CDbl(dt.Rows(3)(2)), CDbl(dt.Rows(3)(3))})
            Assert.Equal({11.0, 1982, 9, factor * 124}, {CDbl(dt.Rows(47)(0)), CDbl(dt.Rows(47)(1)), CDbl(dt.Rows(47)(2)), CDbl(dt.Rows(47)(3))})
        Next
    End Sub

    <Fact>
    Public Sub SinLicenciaEnAqtUslLaLicenciaEsDemoConSusLimites()
        ' Both licence files live in the all-users application data folder.
        Dim carpeta As String = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData
        Dim lic As String = Path.Combine(carpeta, "aqt.lic"), usl As String = Path.Combine(carpeta, "aqt.usl")
        ' The test stops before touching existing licence files, because Finally deletes both.
        Assert.False(File.Exists(lic) Or File.Exists(usl))
        Try
            ' Como AquaToolDMA al arrancar y al registrar: aqt.usl del programa y los datos tecleados en aqt.lic.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "aqt.usl"), usl)
            File.WriteAllText(lic, "Usuario de prueba" & vbCrLf & "12345678Z" & vbCrLf & "prueba@ejemplo.es" & vbCrLf & "123456")
            Dim licencia As New AQTEscrituraDatos.Licencia
            ' With these files Ver returns False and Info reports that SIMGES finds no licence.
            ' The demo limits then allow 2 reservoirs and 20 conductions.
            Assert.False(licencia.Ver())
            Assert.Contains("SIMGES: No encuentra la licencia.", licencia.Info)
            Dim limites As String = licencia.verLimites()
            Assert.Contains("Embalses: 2" & vbNewLine, limites)
            Assert.Contains("Conducciones: 20" & vbNewLine, limites)
        Finally
            File.Delete(lic)
            File.Delete(usl)
        End Try
    End Sub

    <Fact>
    Public Sub EscribeSimgesEscribeControlFisicoYAportaciones()
        Escenario()
        ' un mes sin valor en la serie se escribe como 0
        Ejecuta(mBD, "delete from TAuxMensualMedio where CodElemento=5 and TipoDato=208 and Mes=9")
        ' tres puntos de la curva del embalse en sus tres primeras filas; las otras siete quedan a 0
        For Each punto As Integer() In {({0, 200, 0, 0}), ({1, 210, 3, 40}), ({2, 220, 5, 90})}
            ' Each array gives an offset from the smallest id of reservoir 3, then cota, surface
            ' and volume. For example, {1, 210, 3, 40} sets cota 210, surface 3 and volume 40 on
            ' the second row.
            Ejecuta(mBD, "update TAuxGeomEmb set pCota=?, pSuperficie=?, pVolumen=? where id = (select min(id) from TAuxGeomEmb where CodElemento=3) + ?", punto(1), punto(2), punto(3), punto(0))
        Next
        ' una regla del embalse con dos puntos en marzo y uno en octubre, y un acuífero por autovalores con dos
        Inserta("IndicAlarma", "Regla", 13, 1, 3, 12, 1, 12)
        Inserta("TAuxIAEmbalses", 3, 13, 1)
        ' The March point whose fourth value is 2 goes in first. Yet the expected lines put
        ' October first and then March 15 before March 60, so the output is sorted by month from
        ' October and then by that fourth value.
        For Each punto As Double() In {({3, 60, 0.5, 2}), ({3, 15, 0.2, 1}), ({10, 20, 0.3, 1})}
            Inserta("TAuxIAVolCoef", punto(0), punto(1), punto(2), "13", 1, punto(3))
        Next
        Elemento(12, 117, "Acuífero 1", 0, 0, 1)
        Inserta("Acuiferos(CodElemento,CodEscenario)", 12, 1)
        ' Eigenvalue 2 is inserted before eigenvalue 1, but the expected AUTOVALOR lines come out
        ' in index order.
        Inserta("AcuifAutovalores", 1, 12, 2, 0.25)
        Inserta("AcuifAutovalores", 1, 12, 1, 0.5)
        ' EscribeSimges returns an empty string on success and a message otherwise.
        Using sg As New simges
            Assert.Equal("", sg.EscribeSimges(mBD, 1))
        End Using
        Dim ctl() As String = Lee("simges.ctl", mLatin1)
        ' "1980 2 10" is the start year, the number of years and MesInicial.
        Assert.Equal({"VERSION 3.03", """Título""", """Escenario""", "1980 2 10", "1 1 0 0 0", """simges.fis""", """simges.apo""", """salanupp.tmp"""}, ctl.Take(8))
        Dim fis() As String = Lee("simges.fis", mLatin1)
        ' el embalse es el nudo 3 y vierte al nudo 2; 4 series mensuales y 10 puntos de geometría
        Dim i As Integer = Array.IndexOf(fis, "[EMBALSES]")
        Assert.Equal({"1", "1 ""Embalse 1"" 0 0 14 3 0 1000 2 0 0 1 0 -1 1 0 3", "  101" & String.Concat(Enumerable.Repeat(" 1000", 12))}, fis.Skip(i + 1).Take(3))
        ' la curva en orden de volumen, superficie y cota, como la revisa la validación
        Assert.Equal(Enumerable.Repeat("  GEOMETRIA 0 0 0", 7).Concat({"  GEOMETRIA 200 0 0", "  GEOMETRIA 210 3 40", "  GEOMETRIA 220 5 90"}), fis.Where(Function(l) l.StartsWith("  GEOMETRIA")))
        ' la conducción va del embalse (nudo 3) al nudo 1
        i = Array.IndexOf(fis, "[CONDUCCIONES TIPO 1]")
        Assert.Equal("1 ""Conducción 1"" 3 1 2 0 0 0 0 1 0 1 0 0 0 0 0 0 -1 0 1", fis(i + 2))
        ' The line has eleven 10000s and a final 0, because September, the last month counting
        ' from October, was deleted above.
        Assert.Equal("  208" & String.Concat(Enumerable.Repeat(" 10000", 11)) & " 0", fis(i + 3))
        ' la toma va del nudo 1 a la demanda 1 y retorna por el retorno 1
        i = Array.IndexOf(fis, "[TOMAS]")
        Assert.StartsWith("1 ""Toma 1"" 1 1 1 1 ", fis(i + 2))
        ' tras sus elementos, la curva de la regla por mes desde octubre y por orden; tras el acuífero, sus autovalores
        i = Array.IndexOf(fis, "[INDICADORES ALARMA]")
        Assert.Equal({"1 ""Regla"" 0 0 4 3 12 1 12", "  ELEMENTOS 3", "  CURVA 10 20 0.3", "  CURVA 3 15 0.2", "  CURVA 3 60 0.5"}, fis.Skip(i + 2).Take(5))
        i = Array.IndexOf(fis, "[ACUIFEROS]")
        Assert.Equal({"  AUTOVALOR 1 0.5", "  AUTOVALOR 2 0.25"}, fis.Skip(i + 3).Take(2))
        Assert.Equal("FIN", fis.Last)
        Dim apo() As String = Lee("simges.apo", mLatin1)
        ' After the first three lines come the series count, the column header and 24 monthly
        ' lines of the mean series, 1 to 12 each year. Skip(28) therefore leaves only the last
        ' month and FIN, 30 lines in all.
        Assert.Equal({"1", """Año""" & vbTab & """Mes""" & vbTab & """Aportación 1""", "1980 10 1", "1980 11 2", "1980 12 3", "1981 1 4"}, apo.Skip(3).Take(6))
        Assert.Equal({"1982 9 12", "FIN"}, apo.Skip(28))
    End Sub

    <Fact>
    Public Sub EscribeSimgesRechazaTresEmbalsesConLosLimitesDeDemo()
        ' Three reservoirs exceed the demo limit of two, so EscribeSimges returns the message and
        ' writes no file in the folder.
        Escenario(embalses:=3)
        Using sg As New simges
            Assert.StartsWith("El esquema supera el número máximo de elementos", sg.EscribeSimges(mBD, 1))
        End Using
        Assert.Empty(Directory.GetFiles(mCarpeta))
    End Sub

    <Fact>
    Public Sub GenerarDatosGesCalEscribeGesArchYElArchivoDeCalidad()
        Escenario()
        ' The copy takes the name coeftes.cal given in MC_ArchivosSimulacion.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Coeftes.cal"), Path.Combine(mCarpeta, "coeftes.cal"))
        Using gc As New EscrituraGescal
            ' GenerarDatosGesCal reports success here as -1.
            Assert.Equal(-1, gc.GenerarDatosGesCal(mBD, 1))
        End Using
        Dim ges() As String = Lee("GesArch.cal")
        Assert.Equal({"VERSION 2.0", """simges.fis""", """salanupp.tmp""", """Tabla.txt"""}, ges.Take(4))
        Assert.Equal({"SIMGES", "3.03"}, ges.Skip(ges.Length - 2))
        Dim cal() As String = Lee("gescal.dat")
        Assert.Equal({"Calidad", "Prueba", "DATOS GENERALES DE CONTAMINANTES", "1 0 0 0 0 1 0"}, cal.Take(4))
        Dim codigos() As String = cal.Skip(Array.IndexOf(cal, "[CODIGOS ELEMENTOS]")).ToArray
        Assert.Contains("10 3 3", codigos)
        Assert.Contains("20 1 4", codigos)
        ' simges.fis exists although this test never calls EscribeSimges, so GenerarDatosGesCal
        ' writes it too.
        Assert.True(File.Exists(Path.Combine(mCarpeta, "simges.fis")))
    End Sub

    <Fact>
    Public Sub SimriskEscribeVolDatPunteoYGenesis()
        Escenario()
        ' Two historic values of aportación 4: November 1980 is 7.5 and December 1980 is 8.5. They
        ' reappear on the second line of GENESIS.ini.
        Inserta("TAuxMensualHistor", 1980, 11, 7.5, 202, 4, 1)
        Inserta("TAuxMensualHistor", 1980, 12, 8.5, 202, 4, 1)
        Using sr As New Simrisk
            Assert.Equal("", sr.EscribeSimrisk(mBD, 1))
            Assert.Equal({"""Embalse 1""", "0"}, Lee("simrisk.vol"))
            Assert.Equal({"""Título""", """Escenario""", "1 1981 12 1981 10", "1", "1 "}, Lee("simrisk.dat", mLatin1).Take(5))
            ' With no sixth argument, the fourth value of the "1981 1 12" line is -1.
            Assert.Equal("", sr.EscribePunteo(mBD, 1, 1981, 1, 12))
            Dim punteo() As String = Lee("punteo.dat", mLatin1)
            Assert.Equal("1981 1 12 -1", punteo(3))
            Assert.Equal("""simges.apo""", punteo.Last)
            Assert.Equal("", sr.EscribeGenesis(mBD, 1, 1981, 1, 12, 1))
            Assert.Equal({"""genesis.gen""", """genesis.ini""", """simrisk.apo"""}, Lee("GENESIS.dat", mLatin1))
            Assert.Equal({"1 1981 1 12 0", "8.5 7.5"}, Lee("GENESIS.ini", mLatin1).Take(2))
            ' La única aportación en la columna 2 del archivo de aportaciones: su lectura falla y lo dice el mensaje, no GENESIS.ini.
            Ejecuta(mBD, "update Escenario set DatosAportacionesSimGes=3")
            Ejecuta(mBD, "update TAuxArchivos set Columna=2 where CodDato=4")
            Assert.Contains("IndexOutOfRangeException", sr.EscribeGenesis(mBD, 1, 1981, 1, 12, 1))
            Assert.DoesNotContain(Lee("GENESIS.ini", mLatin1), Function(l) l.Contains("Exception"))
        End Using
    End Sub

    <Fact>
    Public Sub EscribeOptigesEscribeDatgenYLasAportaciones()
        Escenario()
        Using og As New optiges
            Assert.Equal("", og.EscribeOptiges(mBD, 1))
        End Using
        Dim datgen() As String = Lee("DATGEN.OPT", mLatin1)
        Assert.Equal({"""V 2.1""", """Título""", """Escenario""", "1 2 1980", "1 1 0 0", "3 1 1 1 1 1", "20000 10000 1", "[EMBALSES]"}, datgen.Take(8))
        Dim apo() As String = Lee("apor1.txt")
        ' Each month is formatted in invariant culture, nine characters wide with two decimals, so
        ' 1 becomes "     1.00". Both water years carry the same mean series, 1 to 12.
        Dim valores As String = String.Concat(Enumerable.Range(1, 12).Select(Function(v) String.Format(CultureInfo.InvariantCulture, "{0,9:0.00}", v)))
        ' apor1.txt is the file named for aportación 1 in TAuxArchivos.
        Assert.Equal({" 1980/81 " & valores, " 1981/82 " & valores}, apo.Skip(apo.Length - 2))
    End Sub

End Class
