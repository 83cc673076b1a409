' Dialog for editing a return element: it shows the element's name in a text box and binds two
' caller-supplied tables, depuration data and toxic concentrations, to designer-built grids. The
' caller sets the properties before showing the form and reads them back after an OK result. Grid
' edits are written straight into the tables the caller passed in. Contaminantes and EsOptiGes are
' only stored here.
Imports System.Windows.Forms

Public Class Retorno
    Private mEsOptiGes As Boolean = False

    Private m_elem As AQTDataSet.TAuxEscElemRow
    Private m_Contaminantes As AQTDataSet.MCDatosGeneralesContaminantesDataTable
    Private m_MCDepuracion As AQTDataSet.MC_DepuracionDataTable

    
    Private _Toxicos As AquaToolDMA.AQTDataSet.MCTX_ConcentracionesDataTable
    

    Public Property EsOptiGes() As Boolean
        Get
            Return mEsOptiGes
        End Get
        Set(ByVal value As Boolean)
            mEsOptiGes = value
        End Set
    End Property

    ''' <summary>
    ''' The getter copies the text box back into the row, so a renamed element reaches the row only
    ''' when this property is read. It must be set first, because m_elem starts as Nothing.
    ''' </summary>
    Public Property Elemento() As AQTDataSet.TAuxEscElemRow
        Get
            m_elem.NomElem = Me.txtNombre.Text
            Return m_elem
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_elem = value
            Me.txtNombre.Text = m_elem.NomElem
        End Set
    End Property

    Public Property Contaminantes() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Get
            Return m_Contaminantes
        End Get
        Set(ByVal value As AQTDataSet.MCDatosGeneralesContaminantesDataTable)
            m_Contaminantes = value
        End Set
    End Property

    Public Property MCDepuracion() As AQTDataSet.MC_DepuracionDataTable
        Get
            Return m_MCDepuracion
        End Get
        Set(ByVal value As AQTDataSet.MC_DepuracionDataTable)
            m_MCDepuracion = value
            dwMCDepuracion.AutoGenerateColumns = False 'the columns were created in the designer.
            ' The binding source holds the caller's own table, so changes made in the grid land in
            ' that table.
            Me.MCDepuracionBindingSource.DataSource = m_MCDepuracion
        End Set
    End Property

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwMCDepuracion.DataError
        ' Only errors raised while committing a cell show a message. Other contexts reach this
        ' handler and are dropped without any dialog.
        If ((e.Context And DataGridViewDataErrorContexts.Commit) = DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Setting DialogResult before closing lets a ShowDialog caller tell acceptance apart from
        ' closing the window.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Property Toxicos() As AquaToolDMA.AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AquaToolDMA.AQTDataSet.MCTX_ConcentracionesDataTable)
            _Toxicos = value
            ' The columns are defined in the designer, as for the depuration grid.
            dwToxicos.AutoGenerateColumns = False
            MCTXConcentracionesBindingSource.DataSource = _Toxicos
        End Set
    End Property

    Private Sub dwToxicos_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwToxicos.DataError
        If ((e.Context And DataGridViewDataErrorContexts.Commit) = DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub
End Class
