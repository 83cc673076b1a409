Imports System.IO
Imports AQTLibValidacionDatosDMA
Imports Xunit

''' <summary>
''' clsValidador sobre una copia de bdaqt.0 con un escenario pequeño: embalse E1 con su aportación A1,
''' conducción C1 hasta el nudo final N0.
''' </summary>
Public Class ValidacionTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test works on its own copy of the
    ''' template.
    ''' </summary>
    Private ReadOnly mBD As String = BaseDatosPrueba.CopiaPlantilla()
    ''' <summary>
    ''' The scenario folder matches the PathEscenario value "Esc1" set below; the validator writes
    ''' aqt1.err there.
    ''' </summary>
    Private ReadOnly mEsc As String = Path.Combine(Path.GetDirectoryName(mBD), "Esc1")

    Public Sub New()
        Directory.CreateDirectory(mEsc)
        Fila("Escenario", "NomEscenario", "Prueba", "PathEscenario", "Esc1", "DatosAportacionesGesCal", 1)
        ' Arguments are code, name, type, NumUser, origin and destination; A1 flows into E1 (code
        ' 1), and C1 runs from E1 to N0 (code 2).
        Elem(1, "E1", 12, 1, -1, -1) : Elem(2, "N0", 10, 0, -1, -1) : Elem(3, "A1", 20, 1, -1, 1) : Elem(4, "C1", 50, 1, 1, 2)
        Fila("Embalses", "CodElemento", 1, "aVInicial", 10, "pQMaxSueltas", 100, "pNVertidos", 2, "pInfCoefA", 0, "pInfCoefB", 0, "pInfCoefC", 0, "pCodAcuifInfilt", -1, "pAccElemInfilt", -1)
        Serie(1, 101, 1000) : Serie(1, 102, 500) : Serie(1, 103, 100) : Serie(1, 121, 0)
        Fila("Aportacion", "CodElemento", 3, "FuenteDatos", 1)
        Fila("TAuxArchivos", "CodDato", 3, "TipoDato", 202, "Titulo", "apo1.txt", "Columna", 1)
        Fila("Conducciones", "CodElemento", 4, "gtIndCosteFlujo", 0, "gtCosteFlujo", 0, "gtIndAlarma", -1)
        Serie(4, 208, 10000) : Serie(4, 209, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Removes the copy's whole folder, including Esc1 and any file written in it.
        Directory.Delete(Path.GetDirectoryName(mBD), True)
    End Sub

    ''' <summary>
    ''' Pairs alternate field name and value, with CodEscenario 1 placed first; for example
    ''' Fila("Aportacion", "CodElemento", 3, "FuenteDatos", 1) inserts (1, 3, 1) through three
    ''' positional "?" markers.
    ''' </summary>
    Private Sub Fila(ByVal tabla As String, ByVal ParamArray pares() As Object)
        Dim valores As New List(Of Object) From {1}
        Dim campos As String = "CodEscenario"
        For i As Integer = 0 To pares.Length - 1 Step 2
            campos &= "," & pares(i) : valores.Add(pares(i + 1))
        Next
        Ejecuta(mBD, "insert into " & tabla & " (" & campos & ") values (?" & String.Concat(Enumerable.Repeat(",?", valores.Count - 1)) & ")", valores.ToArray())
    End Sub

    Private Sub Elem(ByVal cod As Integer, ByVal nom As String, ByVal tipo As Integer, ByVal numUser As Integer, ByVal origen As Integer, ByVal destino As Integer)
        Fila("TAuxEscElem", "CodElemento", cod, "NomElem", nom, "CodTipoElem", tipo, "NumUser", numUser, "NudoOrigen", origen, "NudoDestino", destino)
    End Sub

    Private Sub Serie(ByVal cod As Integer, ByVal tipoDato As Integer, ByVal valor As Double)
        ' One row per month, 1 to 12, all with the same value.
        For mes As Integer = 1 To 12 : Fila("TAuxMensualMedio", "CodElemento", cod, "TipoDato", tipoDato, "Mes", mes, "Valor", valor) : Next
    End Sub

    <Fact>
    Public Sub SimGesEscenarioCorrectoYEmbalseConVolumenMaximoBajoElMinimo()
        Dim msg As String = Nothing
        Assert.Equal(TipoResultadoRevision.SinErrores, New clsValidador(mBD, 1).Escenario(msg, eModelos.SimGes))
        ' Sin un mes de una serie la revisión del embalse no acaba en silencio.
        Ejecuta(mBD, "delete from TAuxMensualMedio where CodElemento=1 and TipoDato=121 and Mes=12")
        ' With December of series 121 missing, checking element 1 alone already gives fatal
        ' errors.
        Assert.Equal(TipoResultadoRevision.ErroresFatales, New clsValidador(mBD, 1).Elemento(1, msg))
        ' Puts the deleted month back, so the next failure comes only from the change to series
        ' 101.
        Fila("TAuxMensualMedio", "CodElemento", 1, "TipoDato", 121, "Mes", 12, "Valor", 0)
        ' Month 3 of series 101 becomes 50, which is below that month's 500 in series 102.
        Ejecuta(mBD, "update TAuxMensualMedio set Valor=? where CodElemento=1 and TipoDato=101 and Mes=3", 50)
        Assert.Equal(TipoResultadoRevision.ErroresFatales, New clsValidador(mBD, 1).Escenario(msg))
        Assert.Contains("Error: E1: Volúmenes mensuales del embalse incorrectos", msg)
        ' The full scenario check writes the same text it returns into aqt1.err.
        Assert.Equal(msg, File.ReadAllText(Path.Combine(mEsc, "aqt1.err")))
    End Sub

    <Fact>
    Public Sub ElementoMarcaLaTomaCuyosCoeficientesDeRetornoYConsumoSumanMasDeUno()
        Elem(5, "D1", 30, 1, -1, -1) : Elem(6, "T1", 40, 1, 1, 5) : Elem(7, "R1", 90, 1, -1, 2)
        Fila("DemandaCons", "CodElemento", 5, "pAcuBombeo", -1)
        ' The coefficients add up to 0.5 + 0.7 = 1.2, which is above 1.
        Fila("TomaDemanda", "CodElemento", 6, "pElemRetorno", 7, "pCoefRetorno", 0.5, "pCoefConsumo", 0.7, "gtIndAlarma", 0, "gtQAnualMensual", 0, "gtDotAnual", 1000)
        Serie(6, 210, 10) : Serie(5, 214, 5)
        Dim msg As String = ""
        ' The message starts with a header line and a dashed line, and the element name before the
        ' colon is empty.
        Assert.Equal(TipoResultadoRevision.ErroresFatales, New clsValidador(mBD, 1).Elemento(6, msg))
        Assert.Equal("Toma, código 6" & vbCrLf & "------------------" & vbCrLf &
                     "Error: : La suma de los coeficientes de retorno y de consumo de la toma debe estar entre 0 y 1" & vbCrLf, msg)
        ' aqt001.txt junto a la librería sustituye los textos por código, también los de dos cifras.
        Dim aqt001 As String = Path.Combine(Path.GetDirectoryName(GetType(clsValidador).Assembly.Location), "aqt001.txt")
        ' Code 54 replaces the toma text; code 1 checks that a one-digit code in the file doesn't
        ' take the place of the two-digit one.
        File.WriteAllText(aqt001, "1 ""Otro""" & vbCrLf & "54 ""Coeficientes de la toma""" & vbCrLf)
        Call New clsValidador(mBD, 1).Elemento(6, msg)
        ' The file is deleted before the assertion, so later tests see the default texts even if
        ' that assertion fails.
        File.Delete(aqt001)
        Assert.EndsWith("Error: : Coeficientes de la toma" & vbCrLf, msg)
    End Sub

    ' El error del primer elemento sigue en el resultado aunque los demás elementos y las aportaciones estén bien.
    <Fact>
    Public Sub GesCalRecuerdaElErrorDeUnElementoAnterior()
        Ejecuta(mBD, "update Escenario set SimulaGescal=? where CodEscenario=1", True)
        Fila("MC_DatosGenerales", "ModTemper", False, "ModContArbitrarios", 0, "ModOD", False, "ModNitrogeno", False, "ModFito", False)
        Fila("MC_DGEmbalses", "gtCodOrigen", 1, "intTpoCalculo", 5, "valTermoclina", 0)
        ' The simulation output names A1 as a series, so the inflow check finds nothing wrong and
        ' only the reservoir error remains.
        File.WriteAllText(Path.Combine(mEsc, "salanupp.tmp"), "<SIMGES><NANY>1</NANY><NANI>2000</NANI><NOMAPI>""A1""</NOMAPI><NAPINT>1</NAPINT></SIMGES>")
        ' The message argument is left out; the result is read from aqt1.err instead.
        Assert.Equal(TipoResultadoRevision.ErroresFatales, New clsValidador(mBD, 1).Escenario(, eModelos.Gescal))
        Assert.Equal("Error: E1: El intervalo de tiempo de cálculo del embalse debe ser al menos 10" & vbCrLf, File.ReadAllText(Path.Combine(mEsc, "aqt1.err")))
    End Sub

    <Fact>
    Public Sub OptiGesMarcaNivelesDeCaudalMinimoDesordenados()
        Ejecuta(mBD, "update Escenario set SimulaOptiges=? where CodEscenario=1", True)
        ' N1 set to 80 breaks the order that the message below requires.
        Ejecuta(mBD, "update Conducciones set OP_N1=? where CodElemento=4", 80)
        Dim msg As String = Nothing
        Assert.Equal(TipoResultadoRevision.ErroresFatales, New clsValidador(mBD, 1).Escenario(msg, eModelos.OPTIGES))
        Assert.Equal("Los niveles de caudal mínimo deben cumplir 0 <= N1 <= N2 <= N3 <= 100", msg)
        ' Checking conduction 4 by itself also reports the error.
        Assert.Equal(TipoResultadoRevision.ErroresFatales, New clsValidador(mBD, 1).Elemento(4, msg))
    End Sub

End Class
