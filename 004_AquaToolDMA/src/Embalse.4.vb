' Editing form for a reservoir element, wiring its grids and the pollutant and risk data it
' exchanges with the caller. A checkbox shows or hides the flow grid, and most data grids share
' one error handler that only speaks up on failed commits. The contaminant, solids, toxics and
' initial-concentration tables are not stored here but passed straight through to
' ConduccionToxicos1. The two risk-statistics tables are each tagged with the current element and
' a type code (701 or 702) when assigned, and the same codes are written into new grid rows.
' Accepting first requires ConfirmarRejillas to succeed on both risk grids.
Partial Public Class Embalse
    Inherits System.Windows.Forms.Form

#Region "Elemento"
#End Region

#Region "Flujo en la Red"
#End Region

#Region "Riesgos de Fallo"
#End Region

    ''' <summary>
    ''' The flow grid's visibility simply mirrors the checkbox, so its data stays loaded while
    ''' hidden.
    ''' </summary>
    Private Sub chkSimulaFlujo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSimulaFlujo.CheckedChanged
        If chkSimulaFlujo.Checked Then
            dwFlujo.Visible = True
        Else
            dwFlujo.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Eleven grids share this handler; handling DataError keeps the grid's own error dialog from
    ''' appearing, so errors outside a commit pass silently.
    ''' </summary>
    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwVolumenObjetivo.DataError, dwVolumenMinimo.DataError, dwVolumenMaximo.DataError, dwCota.DataError, dwSuperficie.DataError, dwVolumen.DataError, dwTasaEvaporacion.DataError, dwCondIniciales.DataError, dwOxigeno.DataError, dwContaArbitrarios.DataError, dwFlujo.DataError
        ' Context is a flags value that can combine several contexts, so the Commit bit is tested
        ' with a bitwise And rather than equality.
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub


    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' When the check fails the form stays open and DialogResult is left unchanged.
        If Not ConfirmarRejillas(dwRiesgoEmbalse, dwCalcProb) Then Exit Sub
        ' DialogResult is set before closing so that the caller's ShowDialog returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' The table is forwarded to the control and never kept here, which is why there is no getter.
    ''' </summary>
    Public WriteOnly Property ContaminantesToxicos() As AQTDataSet.MCTX_DatosGeneralesDataTable
        Set(ByVal value As AQTDataSet.MCTX_DatosGeneralesDataTable)
            Me.ConduccionToxicos1.Contaminantes = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes go straight to ConduccionToxicos1, so this form holds no separate copy.
    ''' </summary>
    Public Property Solidos() As AQTDataSet.MCTX_SolidosSuspDataTable
        Get
            Return Me.ConduccionToxicos1.Solidos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_SolidosSuspDataTable)
            Me.ConduccionToxicos1.Solidos = value
        End Set
    End Property
    Public Property Toxicos() As AQTDataSet.MCTX_ToxicosDataTable
        Get
            Return Me.ConduccionToxicos1.Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ToxicosDataTable)
            Me.ConduccionToxicos1.Toxicos = value
        End Set
    End Property
    Public Property ToxicosInicial() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return Me.ConduccionToxicos1.ToxicosInicial
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            Me.ConduccionToxicos1.ToxicosInicial = value
        End Set
    End Property
    Public Property SimRiskRiesgoEmbalse() As AQTDataSet.RK_EstadisticasDataTable
        Get
            Return mRiesgoEmbalse
        End Get
        Set(ByVal value As AQTDataSet.RK_EstadisticasDataTable)
            ' The table is stored first, then tagged with m_Elemento and code 701, and only then
            ' shown in the grid.
            mRiesgoEmbalse = value
            ClaveEstadisticasRiesgo(mRiesgoEmbalse, m_Elemento, 701)
            LlenarRejilla(dwRiesgoEmbalse, mRiesgoEmbalse)
        End Set
    End Property
    Public Property SimRiskCalcProb() As AQTDataSet.RK_EstadisticasDataTable
        Get
            Return mCalcProb
        End Get
        Set(ByVal value As AQTDataSet.RK_EstadisticasDataTable)
            mCalcProb = value
            ClaveEstadisticasRiesgo(mCalcProb, m_Elemento, 702)
            LlenarRejilla(dwCalcProb, mCalcProb)
        End Set
    End Property

    ''' <summary>
    ''' Prefills the keys of a row the user is adding with the element, its scenario and 701,
    ''' matching the code used when the table is assigned; m_Elemento must already be set.
    ''' </summary>
    Private Sub dwRiesgoEmbalse_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwRiesgoEmbalse.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            e.Row.Cells.Item("colRiesgoCodElemento").Value = m_Elemento.CodElemento
            e.Row.Cells.Item("colRiesgoCodEscenario").Value = m_Elemento.CodEscenario
            e.Row.Cells.Item("colRiesgoTipoDato").Value = 701
        End If
    End Sub

    ''' <summary>
    ''' Same as for the risk grid, but using 702 so that these rows match the probability table.
    ''' </summary>
    Private Sub dwCalcProb_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwCalcProb.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            e.Row.Cells.Item("colProbCodElemento").Value = m_Elemento.CodElemento
            e.Row.Cells.Item("colProbcodEscenario").Value = m_Elemento.CodEscenario
            e.Row.Cells.Item("colProbTipoDato").Value = 702
        End If
    End Sub
End Class
