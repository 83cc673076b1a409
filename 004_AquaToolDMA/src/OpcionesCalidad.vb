''' <summary>
''' Datos generales de GesCal, contaminantes, tóxicos y archivos de simulación. Las filas
''' añadidas o borradas de contaminantes y tóxicos conservan su estado: quien muestra el diálogo
''' crea o borra con ellas los datos de cada elemento antes de guardar las tablas.
''' </summary>
Public Class OpcionesCalidad

    ''' <summary>
    ''' The four tables are kept by reference and edited in place. With OnPropertyChanged bindings,
    ''' each keystroke in a bound box reaches the row before OK or Cancel is pressed, and neither
    ''' button saves anything.
    ''' </summary>
    Private m_DatosGenerales As AQTDataSet.MC_DatosGeneralesDataTable
    Private m_Contaminantes As AQTDataSet.MCDatosGeneralesContaminantesDataTable
    Private m_ArchivosSimulacion As AQTDataSet.MC_ArchivosSimulacionDataTable
    Private m_DatosGeneralesToxicos As AQTDataSet.MCTX_DatosGeneralesDataTable

    Public Property DatosGenerales() As AQTDataSet.MC_DatosGeneralesDataTable
        Get
            Return m_DatosGenerales
        End Get
        Set(ByVal value As AQTDataSet.MC_DatosGeneralesDataTable)
            m_DatosGenerales = value
            ' The dialog can be given a new table more than once. Adding a second binding for a
            ' property that already has one throws, so the old bindings are cleared first.
            For Each c As Control In New Control() {txtTitulo1, txtTitulo2, chkModTemper, chkModOD, chkModNitrogeno, chkModFito, txtArchResul}
                c.DataBindings.Clear()
            Next
            ' A table used as a binding source binds to its current row through the form's
            ' BindingContext. With the one-row table expected here, that is row 0, the same row
            ' read below and written on OK.
            txtTitulo1.DataBindings.Add("Text", m_DatosGenerales, "Titulo1", False, DataSourceUpdateMode.OnPropertyChanged)
            txtTitulo2.DataBindings.Add("Text", m_DatosGenerales, "Titulo2", False, DataSourceUpdateMode.OnPropertyChanged)
            chkModTemper.DataBindings.Add("Checked", m_DatosGenerales, "ModTemper", False, DataSourceUpdateMode.OnPropertyChanged)
            chkModOD.DataBindings.Add("Checked", m_DatosGenerales, "ModOD", False, DataSourceUpdateMode.OnPropertyChanged)
            chkModNitrogeno.DataBindings.Add("Checked", m_DatosGenerales, "ModNitrogeno", False, DataSourceUpdateMode.OnPropertyChanged)
            chkModFito.DataBindings.Add("Checked", m_DatosGenerales, "ModFito", False, DataSourceUpdateMode.OnPropertyChanged)
            txtArchResul.DataBindings.Add("Text", m_DatosGenerales, "ArchResul", False, DataSourceUpdateMode.OnPropertyChanged)
            ' Row 0 must exist; an empty table throws here.
            Dim Fila As AQTDataSet.MC_DatosGeneralesRow = m_DatosGenerales.Rows(0)
            'sin temperatura el método es 0; con ella, 1 o 2
            cmbMetodoTemp.SelectedIndex = IIf(Val(Fila("MetodoTemp").ToString) = 2, 1, 0)
            ' Only whether there are toxics is shown here. The count itself is recomputed from the
            ' toxics table on OK.
            chkToxicos.Checked = Val(Fila("NumToxicos").ToString) > 0
        End Set
    End Property

    Public Property Contaminantes() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Get
            Return m_Contaminantes
        End Get
        Set(ByVal value As AQTDataSet.MCDatosGeneralesContaminantesDataTable)
            ' The handler moves from the old table to the new one, so a reused dialog stops
            ' numbering rows of a table it no longer shows. The new value must not be Nothing,
            ' since AddHandler is applied to it.
            If m_Contaminantes IsNot Nothing Then RemoveHandler m_Contaminantes.TableNewRow, AddressOf Contaminantes_TableNewRow
            m_Contaminantes = value
            AddHandler m_Contaminantes.TableNewRow, AddressOf Contaminantes_TableNewRow
            ' The grid is filled unbound. Its rows reach the table only when ConfirmarRejillas
            ' runs on OK, and the NewRow calls made there raise TableNewRow, which fills the key
            ' and defaults.
            LlenarRejilla(dgContaminantes, m_Contaminantes)
        End Set
    End Property

    Public Property ArchivosSimulacion() As AQTDataSet.MC_ArchivosSimulacionDataTable
        Get
            Return m_ArchivosSimulacion
        End Get
        Set(ByVal value As AQTDataSet.MC_ArchivosSimulacionDataTable)
            m_ArchivosSimulacion = value
            ' Campos and Textos are paired by position, so both arrays must keep the same length
            ' and order.
            Dim Campos() As String = {"ArchFCal", "ArchCoef", "ArchResultCsv", "ArchCondParc", "ArchEmbParc", "ArchCondCalibr", "ArchEmbCalibr", "ArchErr"}
            Dim Textos() As TextBox = {txtArchFCal, txtArchCoef, txtArchResultCsv, txtArchCondParc, txtArchEmbParc, txtArchCondCalibr, txtArchEmbCalibr, txtArchErr}
            For i As Integer = 0 To Campos.Length - 1
                Textos(i).DataBindings.Clear()
                Textos(i).DataBindings.Add("Text", m_ArchivosSimulacion, Campos(i), False, DataSourceUpdateMode.OnPropertyChanged)
            Next
            ' The two flags are stored as numbers and shown through check boxes without binding.
            ' Any non-zero value checks the box, and OK writes them back as 1 or 0.
            chkIndCondCalibr.Checked = Val(m_ArchivosSimulacion.Rows(0)("IndCondCalibr").ToString) <> 0
            chkIndEmbCalibr.Checked = Val(m_ArchivosSimulacion.Rows(0)("IndEmbCalibr").ToString) <> 0
        End Set
    End Property

    Public Property DatosGeneralesToxicos() As AQTDataSet.MCTX_DatosGeneralesDataTable
        Get
            Return m_DatosGeneralesToxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_DatosGeneralesDataTable)
            If m_DatosGeneralesToxicos IsNot Nothing Then RemoveHandler m_DatosGeneralesToxicos.TableNewRow, AddressOf Toxicos_TableNewRow
            m_DatosGeneralesToxicos = value
            AddHandler m_DatosGeneralesToxicos.TableNewRow, AddressOf Toxicos_TableNewRow
            ' Same pattern as Contaminantes: the handler is moved to the new table and the grid is
            ' refilled unbound.
            LlenarRejilla(dgToxicos, m_DatosGeneralesToxicos)
        End Set
    End Property

    ''' <summary>
    ''' Siguiente IdCont libre de la tabla, sin reutilizar los de filas borradas y por encima de
    ''' Minimo.
    ''' </summary>
    Private Function SiguienteIdCont(ByVal Tabla As DataTable, ByVal Minimo As Integer) As Integer
        ' Starting from Minimo makes the first id Minimo + 1 even on an empty table: 10 for
        ' contaminants and 2 for toxics.
        Dim Maximo As Integer = Minimo
        For Each Fila As DataRow In Tabla.Rows
            ' Reading the current version of a deleted row throws, so its original IdCont is used
            ' instead. This keeps ids of rows deleted since the last save from being handed out
            ' again: with 10 and 11, and 11 deleted, the next id is 12.
            If Fila.RowState = DataRowState.Deleted Then
                Maximo = Math.Max(Maximo, CInt(Fila("IdCont", DataRowVersion.Original)))
            Else
                Maximo = Math.Max(Maximo, CInt(Fila("IdCont")))
            End If
        Next
        Return Maximo + 1
    End Function

    'los contaminantes del usuario van del 10 en adelante; del 1 al 9 son los del modelo
    Private Sub Contaminantes_TableNewRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        ' For example, with user contaminants 10 and 12 the new row gets 13; with none it gets 10.
        ' The grid cells copied in afterwards overwrite only the columns the grid shows.
        e.Row("IdCont") = SiguienteIdCont(m_Contaminantes, 9)
        e.Row("CodEscenario") = Main.AqtData.praCodEscenario
        e.Row("ValorTectaContaminante") = 0
        ' A new contaminant starts with every model filter off.
        For Each Campo As String In New String() {"filtroModTemp", "filtroModOD", "filtroModNitrogeno", "filtroModFito"}
            e.Row(Campo) = False
        Next
    End Sub

    'el tóxico 1 son los sólidos en suspensión
    Private Sub Toxicos_TableNewRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        ' With only the suspended-solids row (IdCont 1) present, the next toxic gets 2.
        e.Row("IdCont") = SiguienteIdCont(m_DatosGeneralesToxicos, 1)
        e.Row("CodEscenario") = Main.AqtData.praCodEscenario
        e.Row("Valor") = 0
    End Sub

    Private Sub dgToxicos_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgToxicos.UserDeletingRow
        ' Grid rows filled by LlenarRejilla carry their DataRow in Tag. A row added in the grid
        ' has no DataRow yet, so only the row bound to IdCont 1 is protected.
        If TypeOf e.Row.Tag Is DataRow AndAlso e.Row.Tag("IdCont") = 1 Then e.Cancel = True
    End Sub

    Private Sub chkModTemper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkModTemper.CheckedChanged
        ' Setting Checked through the binding also raises this event, so the combo's enabled state
        ' follows the loaded value.
        cmbMetodoTemp.Enabled = chkModTemper.Checked
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Commits the value of the control being edited before the grids and tables are read.
        Me.Validate()
        ' On failure, ConfirmarRejillas has already shown the message and the dialog stays open.
        If Not ConfirmarRejillas(dgContaminantes, dgToxicos) Then Exit Sub
        'Mono borra la fila con la tecla Supr sin avisar a dgToxicos_UserDeletingRow
        For Each Solidos As DataRow In m_DatosGeneralesToxicos.Select("IdCont = 1", "", DataViewRowState.Deleted)
            Solidos.RejectChanges()
        Next
        ' Pushes any pending edit of the bound general-data row into the table before Fila is read
        ' below.
        BindingContext(m_DatosGenerales).EndCurrentEdit()
        'una fila añadida sin nombre no es un contaminante
        For Each Tabla As DataTable In New DataTable() {m_Contaminantes, m_DatosGeneralesToxicos}
            ' Only rows added since the last save are checked, so a saved row whose name was
            ' cleared is kept. Both tables need a NombreContaminante column for this filter.
            For Each Vacia As DataRow In Tabla.Select("isnull(NombreContaminante, '') = ''", "", DataViewRowState.Added)
                Vacia.Delete()
            Next
        Next
        Dim Fila As AQTDataSet.MC_DatosGeneralesRow = m_DatosGenerales.Rows(0)
        'GesCal lee tantos contaminantes del usuario y tóxicos como dicen los datos generales
        Fila.ModContArbitrarios = m_Contaminantes.Select().Length
        Fila.NumToxicos = IIf(chkToxicos.Checked, m_DatosGeneralesToxicos.Select().Length, 0)
        Fila.MetodoTemp = IIf(chkModTemper.Checked, cmbMetodoTemp.SelectedIndex + 1, 0)
        ' Nothing when ArchivosSimulacion was never set, in which case its flags are not written.
        If m_ArchivosSimulacion IsNot Nothing Then
            BindingContext(m_ArchivosSimulacion).EndCurrentEdit()
            m_ArchivosSimulacion.Rows(0)("IndCondCalibr") = IIf(chkIndCondCalibr.Checked, 1, 0)
            m_ArchivosSimulacion.Rows(0)("IndEmbCalibr") = IIf(chkIndEmbCalibr.Checked, 1, 0)
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' DialogResult is OK only when closing comes from OK_Button_Click. With Cancel hidden, any
    ''' other way of closing, such as the window's close box, is refused.
    ''' </summary>
    Private Sub OpcionesCalidad_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'sin el botón Cancelar (la primera vez que se modela la calidad) hay que aceptar los datos
        If Not Cancel_Button.Visible AndAlso Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then e.Cancel = True
    End Sub

End Class
