Imports GraphicsServer.GSNet.SeriesData

Public Module general

    ''' <summary>
    ''' Folder that was current before the GIS window moved to the scenario folder.
    ''' </summary>
    Public CurrentDirectory As String

    Public Enum tTipoDato As Integer
        SimRisk_RiesgoDemanda = 703
        SimRisk_CalcProb = 704
    End Enum

    Public Enum TipoElementoEsquema As Integer
        Deposito = 10
        EDAR = 12
        ConduccionLibre = 20
        Reduccion = 30
        Desaladora = 40
        tLineaValvulas = 50
        tLineaTubo = 51
        tLineaCanal = 52
        tLineaBombeo = 53
        tLineaTurbina = 54
        Sondeo = 60
        Tricrit = 70
        Potabilizadora = 80
        SalidaEscenarioMR = 90
        Toma = 110
    End Enum

    ''' <summary>
    ''' Returns a copy of the monthly table with its rows in the order of the hydrological year,
    ''' October to September. The rows keep their state, so the copy can be saved like the
    ''' original.
    ''' </summary>
    Public Function OrdenarMesesDataset(ByVal Tabla As AQTDataSet.TAuxMensualMedioDataTable) As AQTDataSet.TAuxMensualMedioDataTable
        Dim Ordenada As AQTDataSet.TAuxMensualMedioDataTable = Tabla.Clone
        For Each Fila As DataRow In Tabla.Select("Mes >= 10", "Mes")
            Ordenada.ImportRow(Fila)
        Next
        For Each Fila As DataRow In Tabla.Select("Mes < 10", "Mes")
            Ordenada.ImportRow(Fila)
        Next
        Return Ordenada
    End Function

    ''' <summary>
    ''' Short name of month k of the hydrological year, k = 0 for October to 11 for September.
    ''' </summary>
    Public Function NombreMesesHidro(ByVal k As Integer) As String
        Return MonthName((k + 9) Mod 12 + 1, True)
    End Function

    ''' <summary>
    ''' Draws the twelve monthly factors of a modulation curve (columns oct to sep of
    ''' MC_curvasModulacion) as the only series of the chart.
    ''' </summary>
    Public Sub GraficosCalidadConducciones(ByVal Grafico As GraphicsServer.GSNet.Charting.GSNetWinChart, ByVal Curva As DataRow)
        Dim Meses() As String = {"oct", "nov", "dic", "ene", "feb", "mar", "abr", "may", "jun", "jul", "ago", "sep"}
        Dim Serie As Series = New Series()
        Serie.SeriesName = Curva("NomCurva").ToString

        For k As Integer = 0 To 11
            Serie.SetValue(SeriesComponent.Value, k, Curva(Meses(k)))
            Serie.SetValue(SeriesComponent.Label, k, NombreMesesHidro(k))
        Next

        Grafico.Chart.RemoveAllSeries()
        Grafico.Chart.AddSeries(Serie)
        Grafico.Chart.Grid.AxisX.LabelSeries = Serie
        Grafico.Chart.RecalcLayout()
    End Sub

End Module
