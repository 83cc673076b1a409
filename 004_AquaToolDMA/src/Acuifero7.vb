''' <summary>
''' Dialog for editing an aquifer element of the eigenvalue or the multicell kind; the caller hands
''' each data table in through a property, and the setter binds that table to its grid. Elemento
''' should be set after the tables and ParamControl: its setter puts default CodEscenario and
''' element codes on each table that is already set, hooks ClaveFilaNueva to new rows, and builds
''' the control parameter grid and combo from m_ParamControl. Tipo sets the title and, for the
''' multicell kind, hides the parameter step matrix and makes the control parameters read-only.
''' LeerAutovalores can replace the eigenvalue, initial state and step matrix tables from a text
''' file. On accept the grids are confirmed, and the caller reads the tables back along with
''' Escenario, whose getter copies the edited name into the row.
''' </summary>
Public Class Acuifero7
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Elemento As AQTDataSet.AcuiferosRow
    Private m_Tipo As Data.TipoElemento
    Private m_EstadoInicial As AQTDataSet.AcuifEstadoInicialDataTable
    Private m_Autovalores As AQTDataSet.AcuifAutovaloresDataTable
    Private m_MatrizPaso As AQTDataSet.AcuifMatrizdePasoDataTable
    Private m_MatrizPasoParam As AQTDataSet.AcuifMatrizdePasoDataTable
    Private m_Acciones As AQTDataSet.TAuxAccElemDataTable
    Private m_ParamControl As AQTDataSet.TAuxParContDataTable
    Private m_CondIniciales As AQTDataSet.MC_CondInicialDataTable
    Private _Toxicos As AQTDataSet.MCTX_ConcentracionesDataTable

    Public WriteOnly Property Tipo() As Data.TipoElemento
        Set(ByVal value As Data.TipoElemento)
            m_Tipo = value
            'solo el acuífero por autovalores tiene parámetros de control propios y su matriz de paso
            Dim Autovalores As Boolean = (m_Tipo = Data.TipoElemento.teAcuiferoAutovalores)
            If Autovalores Then
                Me.Text = "Acuífero por autovalores"
            Else
                Me.Text = "Acuífero pluricelular"
            End If
            ' For the multicell kind the control parameter grid can only be viewed: no edits, no
            ' added rows, no deleted rows.
            Label8.Visible = Autovalores
            dwMatrizPasoParam.Visible = Autovalores
            dwParamControl.ReadOnly = Not Autovalores
            dwParamControl.AllowUserToAddRows = Autovalores
            dwParamControl.AllowUserToDeleteRows = Autovalores
        End Set
    End Property

    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' Reading the property writes the name from the text box into the row.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public Property EstadoInicial() As AQTDataSet.AcuifEstadoInicialDataTable
        Get
            Return m_EstadoInicial
        End Get
        Set(ByVal value As AQTDataSet.AcuifEstadoInicialDataTable)
            m_EstadoInicial = value
            LlenarRejilla(dwEstadoInicial, m_EstadoInicial)
        End Set
    End Property

    Public Property Autovalores() As AQTDataSet.AcuifAutovaloresDataTable
        Get
            Return m_Autovalores
        End Get
        Set(ByVal value As AQTDataSet.AcuifAutovaloresDataTable)
            m_Autovalores = value
            LlenarRejilla(dwAutovalores, m_Autovalores)
        End Set
    End Property

    Public Property MatrizPaso() As AQTDataSet.AcuifMatrizdePasoDataTable
        Get
            Return m_MatrizPaso
        End Get
        Set(ByVal value As AQTDataSet.AcuifMatrizdePasoDataTable)
            m_MatrizPaso = value
            ' New rows typed here get Indice2 = 0, while MatrizPasoParam sets 1. That is the only
            ' column the two setters of this shared table type set differently.
            m_MatrizPaso.Columns("Indice2").DefaultValue = 0
            LlenarRejilla(dwMatrizPaso, m_MatrizPaso)
        End Set
    End Property

    Public Property MatrizPasoParam() As AQTDataSet.AcuifMatrizdePasoDataTable
        Get
            Return m_MatrizPasoParam
        End Get
        Set(ByVal value As AQTDataSet.AcuifMatrizdePasoDataTable)
            m_MatrizPasoParam = value
            m_MatrizPasoParam.Columns("Indice2").DefaultValue = 1
            LlenarRejilla(dwMatrizPasoParam, m_MatrizPasoParam)
        End Set
    End Property

    Public Property AccionesElementales() As AQTDataSet.TAuxAccElemDataTable
        Get
            Return m_Acciones
        End Get
        Set(ByVal value As AQTDataSet.TAuxAccElemDataTable)
            m_Acciones = value
            LlenarRejilla(dwAcciones, m_Acciones)
        End Set
    End Property

    Public Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Get
            Return m_ParamControl
        End Get
        Set(ByVal value As AQTDataSet.TAuxParContDataTable)
            ' Unlike the other setters, this one fills no grid. The Elemento setter shows this
            ' table with a filter, so ParamControl must be set before Elemento.
            m_ParamControl = value
        End Set
    End Property

    Public Property Elemento() As AQTDataSet.AcuiferosRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.AcuiferosRow)
            m_Elemento = value
            'las filas nuevas de las tablas son de este acuífero
            For Each tabla As DataTable In New DataTable() {m_EstadoInicial, m_Autovalores, m_MatrizPaso, m_MatrizPasoParam, m_Acciones, m_ParamControl}
                If tabla IsNot Nothing Then
                    tabla.Columns("CodEscenario").DefaultValue = m_Elemento.CodEscenario
                    AddHandler tabla.TableNewRow, AddressOf ClaveFilaNueva
                    ' Tables keyed by CodAcu get the element code there; the rest get it in
                    ' CodElemento.
                    If tabla.Columns.Contains("CodAcu") Then
                        tabla.Columns("CodAcu").DefaultValue = m_Elemento.CodElemento
                    Else
                        tabla.Columns("CodElemento").DefaultValue = m_Elemento.CodElemento
                    End If
                End If
            Next
            ' Shows the rows with CodAcu -1 together with this aquifer's own rows; for CodElemento
            ' 5 the filter is "CodAcu=-1 or CodAcu=5".
            LlenarRejilla(dwParamControl, m_ParamControl, "CodAcu=-1 or CodAcu=" & m_Elemento.CodElemento)
            ' Bindings are cleared first because adding a second binding for the same property
            ' throws if the setter runs again.
            txtgtValUmbPC.DataBindings.Clear()
            txtgtValUmbPC.DataBindings.Add("text", m_Elemento, "gtValUmbPC")
            cmbParamControl.DataBindings.Clear()
            cmbParamControl.ValueMember = "CodParCont"
            cmbParamControl.DisplayMember = "Nombre"
            cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "gtContBombeos")
            cmbParamControl.DataSource = New DataView(m_ParamControl, "CodAcu=-1 or CodAcu=" & m_Elemento.CodElemento, "", DataViewRowState.CurrentRows)
        End Set
    End Property

    Private Sub cmbParamControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParamControl.SelectedIndexChanged
        ' The threshold box is enabled only when a control parameter with a code above zero is
        ' selected. The comparison is late-bound on the object SelectedValue.
        txtgtValUmbPC.Enabled = (cmbParamControl.SelectedValue IsNot Nothing AndAlso cmbParamControl.SelectedValue > 0)
    End Sub

    Public Property MCCondIniciales() As AQTDataSet.MC_CondInicialDataTable
        Get
            Return m_CondIniciales
        End Get
        Set(ByVal value As AQTDataSet.MC_CondInicialDataTable)
            m_CondIniciales = value
            CondInicialesBindingSource.DataSource = m_CondIniciales
        End Set
    End Property

    Public Property Toxicos() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            _Toxicos = value
            MCTXConcentracionesBindingSource.DataSource = _Toxicos
        End Set
    End Property

    Private Sub btnLeerAquival_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeerAquival.Click
        Dim Dialogo As New OpenFileDialog
        Dialogo.Filter = "Archivos de texto (*.txt)|*.txt|Todos los archivos (*.*)|*.*"
        ' Cancelling the file dialog leaves every table untouched, and the grids are only
        ' confirmed after a file has been chosen.
        If Dialogo.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        If Not ConfirmarRejillas(dwAutovalores, dwEstadoInicial, dwMatrizPaso, dwMatrizPasoParam) Then Exit Sub
        Try
            LeerAutovalores(Dialogo.FileName)
        Catch ex As Exception
            ' A read error is only reported. Tables already replaced before the error keep their
            ' new rows, and the grids below are refilled either way.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        For Each Rejilla As DataGridView In New DataGridView() {dwAutovalores, dwEstadoInicial, dwMatrizPaso, dwMatrizPasoParam}
            ' Each grid's Tag holds a DataView, and its Table is passed back so that the grid
            ' shows the rows just read.
            LlenarRejilla(Rejilla, CType(Rejilla.Tag, DataView).Table)
        Next
    End Sub

    ''' <summary>
    ''' Lee los datos del acuífero de un archivo de texto con una línea por vector:
    ''' AUTOVALORES v1 ... vn, ESTADO e1 ... en, ACCION código b1 ... bn, PARAMETRO código c1 ... cn.
    ''' Cada tabla que aparece en el archivo se sustituye por la leída.
    ''' </summary>
    Private Sub LeerAutovalores(ByVal Archivo As String)
        ' Tables already emptied during this read. A table is cleared on its first line, and later
        ' lines with the same keyword add to it, so two ACCION lines with codes 3 and 4 both stay.
        Dim Leidas As New List(Of DataTable)
        For Each Linea As String In IO.File.ReadAllLines(Archivo)
            ' Fields may be separated by spaces, tabs or semicolons; empty entries are dropped, so
            ' repeated separators are harmless.
            Dim Campos() As String = Linea.Split(New Char() {" "c, ControlChars.Tab, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            ' Blank lines and a keyword with no values are skipped; unknown keywords are skipped
            ' at Tabla Is Nothing.
            If Campos.Length < 2 Then Continue For
            Dim Tabla As DataTable = Nothing
            Dim Codigo As Object = Nothing
            Dim Primero As Integer = 1
            Select Case Campos(0).ToUpper
                Case "AUTOVALORES"
                    Tabla = m_Autovalores
                Case "ESTADO"
                    Tabla = m_EstadoInicial
                Case "ACCION"
                    Tabla = m_MatrizPaso
                Case "PARAMETRO"
                    Tabla = m_MatrizPasoParam
            End Select
            If Tabla Is Nothing Then Continue For
            If Tabla Is m_MatrizPaso OrElse Tabla Is m_MatrizPasoParam Then
                ' Action and parameter lines carry a code in the second field, so their values
                ' start at the third. Val returns 0 for text that does not start with a number.
                Codigo = CInt(Val(Campos(1)))
                Primero = 2
            End If
            If Not Leidas.Contains(Tabla) Then
                ' Select() returns only rows that are not deleted. Delete marks stored rows for
                ' removal on save and drops newly added rows outright.
                For Each Fila As DataRow In Tabla.Select()
                    Fila.Delete()
                Next
                Leidas.Add(Tabla)
            End If
            For i As Integer = Primero To Campos.Length - 1
                Dim Fila As DataRow = Tabla.NewRow
                ' The index restarts at 1 on every line: "ACCION 7 0.5 0.2" gives rows (1, 0.5, 7)
                ' and (2, 0.2, 7) for IndiceAutovalor, Valor and CODAcElem.
                Fila("IndiceAutovalor") = i - Primero + 1
                Fila("Valor") = Val(Campos(i))
                If Codigo IsNot Nothing Then Fila("CODAcElem") = Codigo
                Tabla.Rows.Add(Fila)
            Next
        Next
    End Sub

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwAutovalores.DataError, dwEstadoInicial.DataError, dwMatrizPaso.DataError, dwMatrizPasoParam.DataError, dwAcciones.DataError, dwParamControl.DataError, dwCondIniciales.DataError, dwToxicos.DataError
        ' Only errors raised while committing a cell value produce a message. Handling the event
        ' also keeps the grid from showing its own error dialog.
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Validate commits the edit pending in the focused control before the grids are checked.
        Me.Validate()
        ' When ConfirmarRejillas returns False the dialog stays open and DialogResult is left
        ' unchanged.
        If Not ConfirmarRejillas(dwAutovalores, dwEstadoInicial, dwMatrizPaso, dwMatrizPasoParam, dwAcciones, dwParamControl, dwCondIniciales, dwToxicos) Then Exit Sub
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub
End Class
