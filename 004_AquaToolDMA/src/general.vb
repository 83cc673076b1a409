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

    ''' <summary>
    ''' La fila nueva de una tabla lleva en cada columna de la clave sin valor por defecto el
    ''' código siguiente al mayor de la tabla, por si en la rejilla se deja sin escribir.
    ''' </summary>
    Public Sub ClaveFilaNueva(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        For Each Columna As DataColumn In e.Row.Table.PrimaryKey
            If IsDBNull(e.Row(Columna)) Then
                Dim Mayor As Object = e.Row.Table.Compute("max(" & Columna.ColumnName & ")", "")
                e.Row(Columna) = If(IsDBNull(Mayor), 1, Mayor + 1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Las filas nuevas de una tabla de estadísticas de SimRisk son del elemento, de su escenario y
    ''' del tipo de dato dado: la rejilla de Mono no pide sus valores por defecto.
    ''' </summary>
    Public Sub ClaveEstadisticasRiesgo(ByVal Tabla As DataTable, ByVal Elemento As DataRow, ByVal TipoDato As Integer)
        Tabla.Columns("CodElemento").DefaultValue = Elemento("CodElemento")
        Tabla.Columns("CodEscenario").DefaultValue = Elemento("CodEscenario")
        Tabla.Columns("TipoDato").DefaultValue = TipoDato
    End Sub

    ''' <summary>
    ''' Llena la rejilla con las filas de la tabla que pasan el filtro sin enlazarla: la rejilla
    ''' enlazada de Mono crea dos filas al entrar en la fila nueva y no añade las siguientes.
    ''' ConfirmarRejillas pasa después sus filas a la tabla.
    ''' </summary>
    Public Sub LlenarRejilla(ByVal Rejilla As DataGridView, ByVal Tabla As DataTable, Optional ByVal Filtro As String = "")
        ' Un diálogo reutilizado puede guardar una celda que se quedó editando con un valor que no se
        ' lee: Mono la volvería a buscar, ya vaciada la rejilla, al crearse la rejilla otra vez.
        Rejilla.CancelEdit()
        Rejilla.CurrentCell = Nothing
        Rejilla.DataSource = Nothing
        Rejilla.Rows.Clear()
        Rejilla.Tag = New DataView(Tabla, Filtro, "", DataViewRowState.CurrentRows)
        For Each Columna As DataGridViewColumn In Rejilla.Columns
            Columna.ValueType = Tabla.Columns(Columna.DataPropertyName).DataType
            ' Las celdas de Mono toman el tipo de la plantilla de la columna, y la fila nueva ya
            ' tiene las suyas.
            Columna.CellTemplate.ValueType = Columna.ValueType
            If Rejilla.NewRowIndex >= 0 Then Rejilla.Rows(Rejilla.NewRowIndex).Cells(Columna.Index).ValueType = Columna.ValueType
        Next
        For Each Vista As DataRowView In Rejilla.Tag
            Dim FilaRejilla As DataGridViewRow = Rejilla.Rows(Rejilla.Rows.Add())
            FilaRejilla.Tag = Vista.Row
            For Each Celda As DataGridViewCell In FilaRejilla.Cells
                Celda.Value = ValorCombo(Celda.OwningColumn, Vista(Celda.OwningColumn.DataPropertyName), True)
            Next
        Next
    End Sub

    ''' <summary>
    ''' La celda de una columna desplegable de Mono guarda el texto que muestra y no su valor:
    ''' LlenarRejilla pone en ella el texto de cada valor (AlTexto) y ConfirmarRejillas devuelve el
    ''' valor de cada texto. Lo que no está en la lista de la columna queda como está.
    ''' </summary>
    Private Function ValorCombo(ByVal Columna As DataGridViewColumn, ByVal Valor As Object, ByVal AlTexto As Boolean) As Object
        Dim Combo As DataGridViewComboBoxColumn = TryCast(Columna, DataGridViewComboBoxColumn)
        If Combo Is Nothing OrElse Combo.DataSource Is Nothing Then Return Valor
        For Each Item As Object In ListBindingHelper.GetList(Combo.DataSource)
            Dim Propiedades As ComponentModel.PropertyDescriptorCollection = ComponentModel.TypeDescriptor.GetProperties(Item)
            If Propiedades(If(AlTexto, Combo.ValueMember, Combo.DisplayMember)).GetValue(Item).Equals(Valor) Then Return Propiedades(If(AlTexto, Combo.DisplayMember, Combo.ValueMember)).GetValue(Item)
        Next
        Return Valor
    End Function

    ''' <summary>
    ''' Termina la edición de las rejillas; la fila nueva que no se ha rellenado
    ''' más que en su clave se descarta. De una rejilla llenada con LlenarRejilla se quitan de la
    ''' tabla las filas borradas o vaciadas, se cambian las demás y se añaden las nuevas en que se ha
    ''' escrito algo.
    ''' </summary>
    Public Function ConfirmarRejillas(ByVal ParamArray Rejillas() As DataGridView) As Boolean
        Try
            For Each Rejilla As DataGridView In Rejillas
                Dim Origen As BindingSource = Rejilla.DataSource
                Rejilla.EndEdit()
                Dim Vistas As DataView = TryCast(Rejilla.Tag, DataView)
                If Vistas IsNot Nothing Then
                    Dim Filas As List(Of DataGridViewRow) = Rejilla.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso r.Cells.Cast(Of DataGridViewCell).Any(Function(c) c.Visible AndAlso Not IsDBNull(c.Value) AndAlso CStr(c.Value) <> "")).ToList
                    For Each Borrada As DataRow In Vistas.Cast(Of DataRowView).Select(Function(v) v.Row).Where(Function(f) Not Filas.Any(Function(r) r.Tag Is f)).ToList
                        Borrada.Delete()
                    Next
                    For Each FilaRejilla As DataGridViewRow In Filas
                        Dim FilaTabla As DataRow = If(FilaRejilla.Tag, Vistas.Table.NewRow)
                        For Each Celda As DataGridViewCell In FilaRejilla.Cells
                            If Celda.Value IsNot Nothing Then FilaTabla(Celda.OwningColumn.DataPropertyName) = ValorCombo(Celda.OwningColumn, Celda.Value, False)
                        Next
                        If FilaTabla.RowState = DataRowState.Detached Then Vistas.Table.Rows.Add(FilaTabla)
                        FilaRejilla.Tag = FilaTabla
                    Next
                    Continue For
                End If
                Dim Fila As DataRowView = TryCast(Origen.Current, DataRowView)
                If Fila IsNot Nothing AndAlso Fila.IsNew AndAlso Rejilla.Columns.Cast(Of DataGridViewColumn).All(Function(c) IsDBNull(Fila(c.DataPropertyName)) OrElse Fila.Row.Table.PrimaryKey.Contains(Fila.Row.Table.Columns(c.DataPropertyName))) Then
                    Origen.CancelEdit()
                Else
                    Origen.EndEdit()
                End If
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Mono parses the display text of a grid's combo box instead of its value, so the value chosen
    ''' is set in the current cell; with none chosen the cell keeps its value. False when the cell is
    ''' not edited with a combo box.
    ''' </summary>
    Public Function ValorComboRejilla(ByVal Rejilla As DataGridView) As Boolean
        Dim Combo As ComboBox = TryCast(Rejilla.EditingControl, ComboBox)
        If Combo Is Nothing Then Return False
        If Combo.SelectedValue IsNot Nothing Then Rejilla.CurrentCell.Value = Combo.SelectedValue
        Rejilla.CancelEdit()
        Return True
    End Function

    ''' <summary>
    ''' Mono's combo in a grid opens on the item it last showed whatever the cell holds, so it is set
    ''' to the cell's item, whether the cell holds its value (a bound grid) or its text (LlenarRejilla);
    ''' to none in a new or empty cell, which a bound Mono combo takes only when it is set twice.
    ''' </summary>
    Public Sub ComboEnSuCelda(ByVal Rejilla As DataGridView, ByVal Combo As ComboBox)
        Dim Indice As Integer = Combo.FindStringExact(Convert.ToString(ValorCombo(Rejilla.CurrentCell.OwningColumn, Rejilla.CurrentCell.Value, True)))
        Combo.SelectedIndex = Indice
        Combo.SelectedIndex = Indice
    End Sub

End Module
