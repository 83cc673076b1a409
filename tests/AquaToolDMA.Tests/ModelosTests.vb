Imports System.IO
Imports AQTEscrituraDatos
Imports AQTLibValidacionDatosDMA
Imports Xunit

''' <summary>
''' Los programas de los modelos (los sustitutos de stubs/Modelos, junto a la dll de pruebas) sobre los archivos que
''' escriben los escritores de AQTEscrituraDatos en el escenario pequeño de EscrituraDatosTests (dos años desde 1980,
''' aportación media de 1 a 12 de octubre a septiembre, demanda de 5 al mes).
''' </summary>
Public Class ModelosTests

    ''' <summary>
    ''' The data-writing test class supplies a fresh database copy, its scenario folder and its
    ''' Inserta and Mensual helpers. The constructor below builds the one-reservoir scenario in it.
    ''' </summary>
    Private ReadOnly mDatos As New EscrituraDatosTests
    Private ReadOnly mBD As String = mDatos.mBD
    Private ReadOnly mCarpeta As String = mDatos.mCarpeta

    Public Sub New()
        mDatos.Escenario(1)
    End Sub

    ' Como AquaToolDMA: el programa de la carpeta de la aplicación, en la carpeta del escenario, esperando como mucho 60 s.
    Private Sub Ejecuta(ByVal programa As String)
        ' The program is the .exe next to the test dll. It is started directly, with the scenario
        ' folder as working directory, and the tests then read its output there.
        Dim psi As New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, programa & ".exe")) With {.WorkingDirectory = mCarpeta, .UseShellExecute = False}
        Using p As Process = Process.Start(psi)
            ' A run longer than 60 s fails the test; the exit code is not checked.
            Assert.True(p.WaitForExit(60000))
        End Using
    End Sub

    Private Function Lee(ByVal archivo As String) As String()
        ' Without an encoding, ReadAllLines detects a byte order mark and otherwise reads UTF-8.
        Return File.ReadAllLines(Path.Combine(mCarpeta, archivo))
    End Function

    <Fact>
    Public Sub SimgesEscribeLosResultadosQueMuestraElProgramaYLosQueLeeElValidadorDeGesCal()
        Dim msg As String = ""
        ' Before SimGes has run, the GesCal validation cannot read the simulation dates. After the
        ' run it can, so the check depends on SimGes output.
        Call New clsValidador(mBD, 1).Escenario(msg, eModelos.Gescal)
        Assert.Contains("No se pueden leer las fechas de simulación", msg)
        Using sg As New simges
            Assert.Equal("", sg.EscribeSimges(mBD, 1))
        End Using
        Ejecuta("simges")
        Assert.Equal({"INCIDENCIAS DE LA SIMULACION: 0"}, Lee("simges.err"))
        Assert.Equal("ECO DE DATOS DE SIMGES", Lee("simges.eco")(0))
        ' 78 is the yearly inflow 1 + 2 + … + 12, and 60 is the demand of 5 a month. The balance
        ' below is 78 − 60 = 18.
        Assert.Equal({"1980/81 78 78 60", "1981/82 78 78 60"}, Lee("simges.anu").Skip(2))
        Assert.Contains("Balance medio anual (aportación - demanda): 18", Lee("simges.res"))
        Call New clsValidador(mBD, 1).Escenario(msg, eModelos.Gescal)
        Assert.DoesNotContain("No se pueden leer las fechas de simulación", msg)
    End Sub

    <Fact>
    Public Sub GescalEscribeLosArchivosDeGesArchConLasAportacionesDeCalidadYLosResultadosDeSimges()
        ' aportación de calidad (temperatura 1001) de la base de datos, escrita por EscrituraGescal en gescal.apo
        BaseDatosPrueba.Ejecuta(mBD, "update Escenario set DatosAportacionesGesCal=?", 1)
        ' BaseDatosPrueba is named because this class's own Ejecuta runs a program. The
        ' temperature series 10 + i runs from 10 in October to 21 in September, and the 15.5
        ' expected below is their mean, (10 + 21) / 2.
        BaseDatosPrueba.Ejecuta(mBD, "update Aportacion set FuenteDatosCalidad=?", 1)
        mDatos.Mensual(4, 1001, New Func(Of Integer, Double)(Function(i) 10 + i))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Coeftes.cal"), Path.Combine(mCarpeta, "coeftes.cal"))
        Using sg As New simges
            Assert.Equal("", sg.EscribeSimges(mBD, 1))
        End Using
        ' SimGes runs before the GesCal data are written, and gescal.res is then expected to
        ' report that run.
        Ejecuta("simges")
        Using gc As New EscrituraGescal
            Assert.Equal(-1, gc.GenerarDatosGesCal(mBD, 1))
        End Using
        Ejecuta("gescal")
        Assert.Equal({"INCIDENCIAS DE GESCAL: 0"}, Lee("gescal.err"))
        Assert.Equal("""Conducción 1"" 15.5", Lee("cond.res")(2))
        Assert.Equal("""Embalse 1"" 15.5", Lee("emb.res")(2))
        Assert.Equal({"Conducción 1;Temperatura;15.5", "Embalse 1;Temperatura;15.5"}, Lee("gescal.csv").Skip(1))
        Assert.Contains("Simulación de SIMGES: 2 años desde 1980", Lee("gescal.res"))
        Assert.True(File.Exists(Path.Combine(mCarpeta, "cond.cal")) And File.Exists(Path.Combine(mCarpeta, "emb.cal")))
    End Sub

    <Fact>
    Public Sub OptigesEscribeEcoYResumenDeDatgen()
        Using og As New optiges
            Assert.Equal("", og.EscribeOptiges(mBD, 1))
        End Using
        Ejecuta("optiges")
        ' The echo repeats DATGEN.OPT after two lines of its own. DATGEN.OPT is read as Latin-1,
        ' while the echo is read with the default detection.
        Assert.Equal(File.ReadAllLines(Path.Combine(mCarpeta, "DATGEN.OPT"), Text.Encoding.GetEncoding(28591)), Lee("ecodatos.opt").Skip(2))
        Dim resumen() As String = Lee("resumen.opt")
        ' The two years from 1980 match the "1 2 1980" line of DATGEN.OPT, and the annual demand
        ' is 5 × 12.
        Assert.Contains("Horizonte: 1 x 2 años desde 1980", resumen)
        Assert.Contains("DEMANDAS: 1", resumen)
        Assert.Contains("Demanda anual: 60", resumen)
    End Sub

    <Fact>
    Public Sub GenesisGeneraLasSeriesQuePideGenesisIni()
        ' These are the same two historic values as in the Simrisk writer test. Three series are
        ' requested, and genesis.gen lists the historic values.
        mDatos.Inserta("TAuxMensualHistor", 1980, 11, 7.5, 202, 4, 1)
        mDatos.Inserta("TAuxMensualHistor", 1980, 12, 8.5, 202, 4, 1)
        Using sr As New Simrisk
            Assert.Equal("", sr.EscribeGenesis(mBD, 1, 1981, 1, 12, 3))
        End Using
        Ejecuta("genesis")
        Dim gen() As String = Lee("genesis.gen")
        Assert.Contains("Series: 3", gen)
        Assert.Contains("  Aportación 1: 8.5 7.5", gen)
        Dim apo() As String = Lee("simrisk.apo")
        Assert.Equal("3 1 12", apo(1))
        Assert.Equal(3, apo.Count(Function(l) l.StartsWith("SERIE ")))
    End Sub

    <Fact>
    Public Sub PunteoDaEnPunteoNumLasSeriesDelHistoricoQueSimriskLeeDeSimriskApo()
        ' todas las series de 6 meses desde enero: las de 1981 y 1982 del archivo de aportaciones de dos años
        Using sr As New Simrisk
            ' With -1, every 6-month series from January that fits in the file (October 1980 to
            ' September 1982) is taken. That is January to June of 1981 and of 1982, hence 2.
            Assert.Equal("", sr.EscribePunteo(mBD, 1, 1981, 1, 6, -1))
        End Using
        Ejecuta("punteo")
        ' Como OpcionesSimRisk: el número de simulaciones es Val del contenido de punteo.num
        Dim series As Integer = CInt(Val(File.ReadAllText(Path.Combine(mCarpeta, "punteo.num"))))
        Assert.Equal(2, series)
        ' The first series starts with the mean values for January and February, 4 and 5.
        Assert.Equal({"SERIE 1", "1981 1 4", "1981 2 5"}, Lee("simrisk.apo").Skip(3).Take(3))
        ' The series count is stored before the SimRisk data are written, so that the writer uses
        ' it.
        BaseDatosPrueba.Ejecuta(mBD, "update ArchivosSimulacion set RKNumeroSimulaciones=?", series)
        Using sr As New Simrisk
            Assert.Equal("", sr.EscribeSimrisk(mBD, 1))
        End Using
        Ejecuta("simrisk")
        Dim res() As String = Lee("simrisk.res")
        ' 39 = 4 + 5 + 6 + 7 + 8 + 9, the mean inflows from January to June.
        Assert.Equal({"  Serie 1: 39", "  Serie 2: 39", "", "INCIDENCIAS: 0"}, res.SkipWhile(Function(l) Not l.StartsWith("SERIES")).Skip(1).Take(4))
        ' una sola serie con probabilidad de excedencia
        Using sr As New Simrisk
            ' With 50 instead of -1, punteo.num reports a single series.
            Assert.Equal("", sr.EscribePunteo(mBD, 1, 1981, 1, 6, 50))
        End Using
        Ejecuta("punteo")
        Assert.Equal(1, Val(File.ReadAllText(Path.Combine(mCarpeta, "punteo.num"))))
        Assert.Equal("1 1 6", Lee("simrisk.apo")(1))
    End Sub

    ''' <summary>
    ''' Returns one row of general quality data, filled by RejillasTests.RellenaFila. Each showing
    ''' of a dialog below gets a new table.
    ''' </summary>
    Private Shared Function DatosGeneralesCalidad() As AquaToolDMA.AQTDataSet.MC_DatosGeneralesDataTable
        Dim generales As New AquaToolDMA.AQTDataSet.MC_DatosGeneralesDataTable
        Dim fila As DataRow = generales.NewRow
        RejillasTests.RellenaFila(fila)
        generales.Rows.Add(fila)
        Return generales
    End Function

    <Fact>
    Public Sub OpcionesCalidadGuardaLosContaminantesYToxicosEscritosSeguidosEnLasRejillas()
        Dim generales As AquaToolDMA.AQTDataSet.MC_DatosGeneralesDataTable = DatosGeneralesCalidad()
        ' The toxic count of 1 matches the single toxic row. AcceptChanges then makes that row an
        ' existing, unchanged one.
        generales.Rows(0)("NumToxicos") = 1
        Dim contaminantes As New AquaToolDMA.AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Dim toxicos As New AquaToolDMA.AQTDataSet.MCTX_DatosGeneralesDataTable
        Dim solidos As DataRow = toxicos.NewRow
        solidos("CodEscenario") = 1
        solidos("IdCont") = 1
        solidos("NombreContaminante") = "Sólidos en suspensión"
        solidos("Valor") = 0
        toxicos.Rows.Add(solidos)
        toxicos.AcceptChanges()
        Using dlg As New AquaToolDMA.OpcionesCalidad
            dlg.DatosGenerales = generales
            dlg.Contaminantes = contaminantes
            dlg.DatosGeneralesToxicos = toxicos
            dlg.Show()
            ' Como escribe el usuario: nombre, Tab, valor, y a la fila nueva siguiente.
            For Each escrito As String() In {({"dgContaminantes", "Cloruros", "3"}), ({"dgContaminantes", "Coliformes", "5"}), ({"dgToxicos", "Plomo", "7"})}
                RejillasTests.EscribeFila(CType(dlg.Controls.Find(escrito(0), True)(0), DataGridView), escrito(1), escrito(2))
            Next
            ' Supr sobre el tóxico 1: la rejilla de Mono lo quita sin preguntar.
            CType(dlg.Controls.Find("dgToxicos", True)(0), DataGridView).Rows.RemoveAt(0)
            ' The private OK handler is called through reflection, with no sender.
            GetType(AquaToolDMA.OpcionesCalidad).GetMethod("OK_Button_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dlg, {Nothing, EventArgs.Empty})
        End Using
        ' The new contaminants take ids from 10, and the new toxic takes the id after 1; both
        ' counts then become 2.
        Assert.Equal({"10 Cloruros 3", "11 Coliformes 5"}, contaminantes.Select("", "IdCont").Select(Function(r) r("IdCont") & " " & r("NombreContaminante") & " " & r("ValorTectaContaminante")))
        Assert.Equal({"1 Sólidos en suspensión 0", "2 Plomo 7"}, toxicos.Select("", "IdCont").Select(Function(r) r("IdCont") & " " & r("NombreContaminante") & " " & r("Valor")))
        Assert.Equal(2, CInt(generales.Rows(0)("ModContArbitrarios")))
        Assert.Equal(2, CInt(generales.Rows(0)("NumToxicos")))
    End Sub

    ' Un valor que no se lee se queda editándose en su celda al aceptar; el diálogo, reutilizado como
    ' Main.ModelarGesCal, vuelve a abrirse con la rejilla rellenada de nuevo y guarda lo que se escribe.
    <Fact>
    Public Sub OpcionesCalidadSeVuelveAAbrirTrasUnValorQueNoSeLee()
        Dim contaminantes As New AquaToolDMA.AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Dim veces, mostrado As Integer
        ' veces counts answers and mostrado is the showing in progress, so each showing is
        ' answered once even though Idle fires many times. The first answer writes the unreadable
        ' "abc", the second a readable 4.
        Dim responde As EventHandler = Sub(s, e)
                                           Dim dlg As Form = Application.OpenForms.OfType(Of AquaToolDMA.OpcionesCalidad).FirstOrDefault
                                           If dlg Is Nothing OrElse Not dlg.Visible OrElse veces = mostrado Then Exit Sub
                                           veces += 1
                                           CType(dlg.Controls.Find("TabControl1", True)(0), TabControl).SelectedIndex = 1
                                           RejillasTests.EscribeFila(CType(dlg.Controls.Find("dgContaminantes", True)(0), DataGridView), If(veces = 1, {"Cloruros", "abc"}, {"Coliformes", "4"}))
                                           CType(dlg.Controls.Find("OK_Button", True)(0), Button).PerformClick()
                                       End Sub
        AddHandler Application.Idle, responde
        Try
            Using dlg As New AquaToolDMA.OpcionesCalidad
                For mostrado = 1 To 2
                    ' The same contaminants table goes to both showings, so rows written in the
                    ' first remain. The expected "Cloruros 0" shows the unreadable value kept as
                    ' 0.
                    dlg.DatosGenerales = DatosGeneralesCalidad()
                    dlg.Contaminantes = contaminantes
                    dlg.DatosGeneralesToxicos = New AquaToolDMA.AQTDataSet.MCTX_DatosGeneralesDataTable
                    Assert.Equal(DialogResult.OK, dlg.ShowDialog())
                Next
            End Using
        Finally
            RemoveHandler Application.Idle, responde
        End Try
        Assert.Equal({"Cloruros 0", "Coliformes 4"}, contaminantes.Select("", "IdCont").Select(Function(r) r("NombreContaminante") & " " & r("ValorTectaContaminante")))
    End Sub

    <Fact>
    Public Sub LasRestriccionesDeSimRiskGuardanLosGruposEscritosSeguidosEnLaRejilla()
        Dim grupos As New AquaToolDMA.AQTDataSet.RK_IsopDataTable
        Using dlg As New AquaToolDMA.DatosRestriccionSimRisk
            dlg.GruposIso = grupos
            dlg.Show()
            ' Como escribe el usuario: grupo, Tab, coeficiente, y a la fila nueva siguiente.
            For Each escrito As String() In {({"1", CStr(0.5)}), ({"2", CStr(0.7)})}
                RejillasTests.EscribeFila(CType(dlg.Controls.Find("dwGruposIso", True)(0), DataGridView), escrito)
            Next
            GetType(AquaToolDMA.DatosRestriccionSimRisk).GetMethod("btnAceptar_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dlg, {Nothing, EventArgs.Empty})
        End Using
        ' Invariant formatting makes the coefficients compare with a period whatever the culture.
        Assert.Equal({"1 0.5", "2 0.7"}, grupos.Select("", "NGrupo").Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1}", r("NGrupo"), r("CoefRestr"))))
    End Sub

End Class
