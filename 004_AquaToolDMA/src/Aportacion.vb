''' <summary>
''' Dialog for an inflow element that shows monthly series for the inflow itself, for one quality
''' contaminant and for one toxic contaminant, each drawn from a mean year, a historical series or a
''' column of the inflow file. Series are loaded from Main.AqtData on first display, padded with
''' empty months by Registrar and Completar, and cached by data type code in m_Medias or
''' m_Historicos. Combo changes after Load write the chosen source into the element row and refresh
''' the grids. On accept, quality and toxic changes are saved here, while the inflow series changes
''' are left in DatosMedio and DatosHisto for the caller.
''' </summary>
Public Class Aportacion
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Elemento As AQTDataSet.AportacionRow
    Private m_ElementoArchivo As AQTDataSet.AportacionArchivoRow
    'series mostradas, por tipo de dato: 202 las aportaciones, 1000 + IdCont la calidad y 2000 + IdCont los tóxicos
    Private m_Medias As New Dictionary(Of Integer, DataTable)
    ''' <summary>
    ''' Historical series, keyed by the same data type codes as m_Medias.
    ''' </summary>
    Private m_Historicos As New Dictionary(Of Integer, DataTable)
    ''' <summary>
    ''' False until Load, so SelectedIndexChanged events raised while the setters pick indices
    ''' neither write to the row nor load series.
    ''' </summary>
    Private m_Cargado As Boolean

    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public Property Elemento() As AQTDataSet.AportacionRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.AportacionRow)
            m_Elemento = value
            ' The combo index is the stored source minus one, so source 3 (file) is index 2.
            cmbFuente.SelectedIndex = Fuente("FuenteDatos") - 1
            cmbFuenteCalidad.SelectedIndex = Fuente("FuenteDatosCalidad") - 1
            cmbFuenteToxicos.SelectedIndex = Fuente("FuenteDatosCalidadToxicos") - 1
        End Set
    End Property

    ''' <summary>
    ''' 1 año medio, 2 serie histórica; cualquier otro valor es el archivo de aportaciones.
    ''' </summary>
    Private Function Fuente(ByVal Columna As String) As Integer
        ' Null or out-of-range values count as source 3; for example, 0 returns 3 and selects
        ' index 2.
        If IsDBNull(m_Elemento(Columna)) OrElse m_Elemento(Columna) < 1 OrElse m_Elemento(Columna) > 2 Then Return 3
        Return m_Elemento(Columna)
    End Function

    Public Property ElementoArchivo() As AQTDataSet.AportacionArchivoRow
        Get
            Return m_ElementoArchivo
        End Get
        Set(ByVal value As AQTDataSet.AportacionArchivoRow)
            m_ElementoArchivo = value
            ' The stored column is 1-based and is applied only when the list is long enough, so
            ' Columnas must be set first. A Columna of 4 with three items leaves the selection
            ' unchanged.
            If Not IsDBNull(m_ElementoArchivo("Columna")) AndAlso m_ElementoArchivo("Columna") <= cmbColumna.Items.Count Then
                cmbColumna.SelectedIndex = m_ElementoArchivo("Columna") - 1
            End If
        End Set
    End Property

    Public WriteOnly Property Columnas() As String()
        Set(ByVal value As String())
            cmbColumna.Items.Clear()
            If value IsNot Nothing Then cmbColumna.Items.AddRange(value)
        End Set
    End Property

    Public WriteOnly Property DatosAportacionSimGes() As Integer
        Set(ByVal value As Integer)
            'con 3 el escenario toma todas las aportaciones del archivo
            cmbFuente.Enabled = (value <> 3)
        End Set
    End Property

    Public WriteOnly Property DatosAportacionGesCal() As Integer
        Set(ByVal value As Integer)
            ' With 3 the quality source cannot be changed here.
            cmbFuenteCalidad.Enabled = (value <> 3)
        End Set
    End Property

    Public WriteOnly Property Contaminantes() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Set(ByVal value As AQTDataSet.MCDatosGeneralesContaminantesDataTable)
            cmbContaminantes.DisplayMember = "NombreContaminante"
            cmbContaminantes.ValueMember = "IdCont"
            cmbContaminantes.DataSource = value
        End Set
    End Property

    Public WriteOnly Property ContaminantesToxicos() As AQTDataSet.MCTX_DatosGeneralesDataTable
        Set(ByVal value As AQTDataSet.MCTX_DatosGeneralesDataTable)
            cmbContaminantesToxicos.DisplayMember = "NombreContaminante"
            cmbContaminantesToxicos.ValueMember = "idCont"
            cmbContaminantesToxicos.DataSource = value
        End Set
    End Property

    Public WriteOnly Property ApoMediaPivot() As AQTDataSet.AportacionMediaDataTable
        Set(ByVal value As AQTDataSet.AportacionMediaDataTable)
            ' Series handed in by the caller are registered under code 202, like those loaded
            ' later for inflows.
            Registrar(m_Medias, 202, value)
        End Set
    End Property

    Public WriteOnly Property ApoHistoPivot() As AQTDataSet.AportacionHistoricaDataTable
        Set(ByVal value As AQTDataSet.AportacionHistoricaDataTable)
            Registrar(m_Historicos, 202, value)
        End Set
    End Property

    Public WriteOnly Property ApoMediaPivotCal() As AQTDataSet.AportacionMediaDataTable
        Set(ByVal value As AQTDataSet.AportacionMediaDataTable)
            ' The key uses the contaminant selected when the setter runs, so Contaminantes must be
            ' set first; for example, IdCont 3 gives key 1003.
            Registrar(m_Medias, Codigo(cmbContaminantes, 1000), value)
        End Set
    End Property

    Public WriteOnly Property ApoHistoPivotCal() As AQTDataSet.AportacionHistoricaDataTable
        Set(ByVal value As AQTDataSet.AportacionHistoricaDataTable)
            Registrar(m_Historicos, Codigo(cmbContaminantes, 1000), value)
        End Set
    End Property

    Public WriteOnly Property ApoMediaPivotCalToxicos() As AQTDataSet.AportacionMediaDataTable
        Set(ByVal value As AQTDataSet.AportacionMediaDataTable)
            Registrar(m_Medias, Codigo(cmbContaminantesToxicos, 2000), value)
        End Set
    End Property

    Public WriteOnly Property ApoHistoPivotCalToxicos() As AQTDataSet.AportacionHistoricaDataTable
        Set(ByVal value As AQTDataSet.AportacionHistoricaDataTable)
            Registrar(m_Historicos, Codigo(cmbContaminantesToxicos, 2000), value)
        End Set
    End Property

    ''' <summary>
    ''' Cambios de la serie de aportaciones en año medio (Nothing si no se ha mostrado).
    ''' </summary>
    Public ReadOnly Property DatosMedio() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            ' Returns only changed or newly filled rows, copied into the database table type.
            If Not m_Medias.ContainsKey(202) Then Return Nothing
            Return Cambios(Of AQTDataSet.TAuxMensualMedioDataTable)(m_Medias(202))
        End Get
    End Property

    Public ReadOnly Property DatosHisto() As AQTDataSet.TAuxMensualHistorDataTable
        Get
            If Not m_Historicos.ContainsKey(202) Then Return Nothing
            Return Cambios(Of AQTDataSet.TAuxMensualHistorDataTable)(m_Historicos(202))
        End Get
    End Property

    Private Function Codigo(ByVal Lista As ComboBox, ByVal Base As Integer) As Object
        If Lista.SelectedValue Is Nothing Then Return Nothing
        ' Late-bound addition of the selected IdCont and the base, so IdCont 4 with base 2000
        ' gives 2004.
        Return Lista.SelectedValue + Base
    End Function

    Private Sub Registrar(ByVal Series As Dictionary(Of Integer, DataTable), ByVal TipoDato As Integer, ByVal Tabla As DataTable)
        'los meses que faltan en la serie se presentan vacíos: un año en año medio, los años del escenario en serie histórica
        If Series Is m_Medias Then
            ' A mean year is one year starting at 0; mean tables without an Annio column are
            ' matched by month alone.
            Completar(Tabla, TipoDato, 0, 1)
        Else
            ' A historical series spans the current scenario's years, starting at Agnio1.
            With Main.AqtData.DameEscenarioActual
                Completar(Tabla, TipoDato, .Agnio1, .NumAgnios)
            End With
        End If
        ' Replaces any table previously registered under the same code.
        Series(TipoDato) = Tabla
    End Sub

    Private Sub Completar(ByVal Tabla As DataTable, ByVal TipoDato As Integer, ByVal Agnio1 As Integer, ByVal NumAgnios As Integer)
        ' Slot of each month in the order October to September, year by year. A missing month is
        ' inserted at its slot, so rows already in that order stay ordered.
        Dim Posicion As Integer = 0
        'los meses se nombran como en TAuxTipoDato, la plantilla del proyecto
        Dim Meses As DataTable = Main.AqtData.DameMeses()
        For i As Integer = 0 To NumAgnios - 1
            For Each Mes As Integer In New Integer() {10, 11, 12, 1, 2, 3, 4, 5, 6, 7, 8, 9}
                ' Months 1 to 9 belong to the next calendar year; for Agnio1 2000 and i 0, October
                ' to December get 2000 and January to September get 2001.
                Dim Annio As Integer = Agnio1 + i + IIf(Mes < 10, 1, 0)
                If Tabla.Select("Mes=" & Mes & IIf(Tabla.Columns.Contains("Annio"), " and Annio=" & Annio, "")).Length = 0 Then
                    Dim Fila As DataRow = Tabla.NewRow
                    If Tabla.Columns.Contains("Annio") Then Fila("Annio") = Annio
                    Fila("Mes") = Mes
                    Fila("NombreMes") = Meses.Select("Mes=" & Mes)(0)("NombreMes")
                    Fila("TipoDato") = TipoDato
                    Fila("CodElemento") = m_Elemento.CodElemento
                    Fila("CodEscenario") = m_Elemento.CodEscenario
                    ' Padding rows are Added with no Valor, so Cambios ignores them unless a value
                    ' is typed in.
                    Tabla.Rows.InsertAt(Fila, Posicion)
                End If
                Posicion += 1
            Next
        Next
    End Sub

    Private Function Serie(ByVal Fuente As Integer, ByVal TipoDato As Integer) As DataTable
        ' Source 1 reads the mean year; any other source reads the historical series. The database
        ' is queried only the first time a code is requested.
        If Fuente = 1 Then
            If Not m_Medias.ContainsKey(TipoDato) Then Registrar(m_Medias, TipoDato, Main.AqtData.DameAportacionMedioPivot(m_Elemento.CodElemento, TipoDato))
            Return m_Medias(TipoDato)
        End If
        If Not m_Historicos.ContainsKey(TipoDato) Then Registrar(m_Historicos, TipoDato, Main.AqtData.DameAportacionHistoPivot(m_Elemento.CodElemento, TipoDato))
        Return m_Historicos(TipoDato)
    End Function

    ''' <summary>
    ''' Filas modificadas y filas añadidas con valor de una serie, en la tabla de la base de datos y con su mismo estado.
    ''' </summary>
    Private Function Cambios(Of T As {DataTable, New})(ByVal Origen As DataTable) As T
        ' Destino's columns are copied by name, so Origen must contain every one of them.
        Dim Destino As New T
        For Each Fila As DataRow In Origen.Rows
            If (Fila.RowState = DataRowState.Added AndAlso Not IsDBNull(Fila("Valor"))) OrElse Fila.RowState = DataRowState.Modified Then
                Dim Nueva As DataRow = Destino.NewRow
                For Each Columna As DataColumn In Destino.Columns
                    Nueva(Columna.ColumnName) = Fila(Columna.ColumnName)
                Next
                Destino.Rows.Add(Nueva)
                ' Rows.Add leaves the copy as Added. AcceptChanges followed by SetModified turns
                ' it into Modified, so saving it issues an UPDATE instead of an INSERT.
                If Fila.RowState = DataRowState.Modified Then
                    Nueva.AcceptChanges()
                    Nueva.SetModified()
                End If
            End If
        Next
        Return Destino
    End Function

    Private Sub Mostrar()
        ' Index 2 is the file source. The file's columns and this element's file row are loaded
        ' the first time that source is shown.
        If cmbFuente.SelectedIndex = 2 AndAlso m_ElementoArchivo Is Nothing Then
            Columnas = Main.AqtData.LeerColumnasAportacion(Main.AqtData.praArchAport)
            ElementoArchivo = Main.AqtData.DameAportacionArchivoRow(m_Elemento.CodElemento)
        End If
        lblColumna.Visible = (cmbFuente.SelectedIndex = 2)
        cmbColumna.Visible = (cmbFuente.SelectedIndex = 2)
        MostrarSerie(cmbFuente, dwSerie, SerieBindingSource, 202)
        ' Codigo returns Nothing when no contaminant is selected, which hides that grid.
        MostrarSerie(cmbFuenteCalidad, dwCalidad, CalidadBindingSource, Codigo(cmbContaminantes, 1000))
        MostrarSerie(cmbFuenteToxicos, dwToxicos, ToxicosBindingSource, Codigo(cmbContaminantesToxicos, 2000))
    End Sub

    Private Sub MostrarSerie(ByVal Lista As ComboBox, ByVal Rejilla As DataGridView, ByVal Origen As BindingSource, ByVal TipoDato As Object)
        Dim Valor As Integer = Lista.SelectedIndex + 1
        Dim Visible As Boolean = (Valor = 1 OrElse Valor = 2) AndAlso TipoDato IsNot Nothing
        Rejilla.Visible = Visible
        If Visible Then
            ' Serie loads and caches the series on first use; the grid is only shown for sources 1
            ' and 2.
            Origen.DataSource = Serie(Valor, TipoDato)
            'se vuelve a enlazar la rejilla para que tome las columnas de la tabla nueva
            Rejilla.DataSource = Nothing
            Rejilla.DataSource = Origen
            ' The first column shows only for the historical series and is hidden for the mean
            ' year.
            Rejilla.Columns(0).Visible = (Valor = 2)
        End If
    End Sub

    Private Sub Aportacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is set before Mostrar so that combo changes from now on update the row.
        m_Cargado = True
        Mostrar()
    End Sub

    ''' <summary>
    ''' Five combos share this handler. Only the three source combos write to the element row, while
    ''' all five refresh the shown series.
    ''' </summary>
    Private Sub cmbFuente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFuente.SelectedIndexChanged, cmbFuenteCalidad.SelectedIndexChanged, cmbFuenteToxicos.SelectedIndexChanged, cmbContaminantes.SelectedIndexChanged, cmbContaminantesToxicos.SelectedIndexChanged
        If Not m_Cargado Then Exit Sub
        Try
            If sender Is cmbFuente Then
                m_Elemento("FuenteDatos") = cmbFuente.SelectedIndex + 1
            ElseIf sender Is cmbFuenteCalidad Then
                m_Elemento("FuenteDatosCalidad") = cmbFuenteCalidad.SelectedIndex + 1
            ElseIf sender Is cmbFuenteToxicos Then
                m_Elemento("FuenteDatosCalidadToxicos") = cmbFuenteToxicos.SelectedIndex + 1
            End If
            Mostrar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub cmbColumna_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbColumna.SelectedIndexChanged
        ' The file column is stored 1-based.
        If m_Cargado AndAlso m_ElementoArchivo IsNot Nothing Then m_ElementoArchivo("Columna") = cmbColumna.SelectedIndex + 1
    End Sub

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwSerie.DataError, dwCalidad.DataError, dwToxicos.DataError
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.Validate()
        ' EndEdit pushes pending grid edits into the tables before Cambios reads their RowState.
        SerieBindingSource.EndEdit()
        CalidadBindingSource.EndEdit()
        ToxicosBindingSource.EndEdit()
        'las series de calidad y de tóxicos se guardan aquí, las de aportaciones las guarda quien abre el formulario
        Try
            For Each Serie As KeyValuePair(Of Integer, DataTable) In m_Medias
                ' Codes above 1000 are quality and toxic series; code 202 is left for the caller.
                ' A series is saved only if it matches that category's current source, so key 2003
                ' in m_Historicos is saved when the toxic source is 2.
                If Serie.Key > 1000 AndAlso FuenteCalidad(Serie.Key) = 1 Then Main.AqtData.UpdateTauxMensualMedio(Cambios(Of AQTDataSet.TAuxMensualMedioDataTable)(Serie.Value))
            Next
            For Each Serie As KeyValuePair(Of Integer, DataTable) In m_Historicos
                If Serie.Key > 1000 AndAlso FuenteCalidad(Serie.Key) = 2 Then Main.AqtData.UpdatetauxMensualHistorico(Cambios(Of AQTDataSet.TAuxMensualHistorDataTable)(Serie.Value))
            Next
        Catch ex As Exception
            ' A save error is reported, but the dialog still closes with OK.
            MsgBox(ex.Message)
        End Try
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Function FuenteCalidad(ByVal TipoDato As Integer) As Integer
        ' Codes above 2000 are toxic contaminants; codes from 1001 to 2000 are quality
        ' contaminants.
        If TipoDato > 2000 Then Return cmbFuenteToxicos.SelectedIndex + 1
        Return cmbFuenteCalidad.SelectedIndex + 1
    End Function
End Class
