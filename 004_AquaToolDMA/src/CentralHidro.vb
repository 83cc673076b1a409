Public Class CentralHidro
    Private m_Elemento As AQTDataSet.CentralHidroRow
    Private m_CaudalObjetivo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_Escenario As AQTDataSet.TAuxEscElemRow

    Public Property Elemento() As AQTDataSet.CentralHidroRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal Value As AQTDataSet.CentralHidroRow)
            Me.m_Elemento = Value

            txtQMin.DataBindings.Clear()
            txtQMin.DataBindings.Add("text", Me.m_Elemento, "pQMinTurb")

            txtNumPrioridad.DataBindings.Clear()
            txtNumPrioridad.DataBindings.Add("text", Me.m_Elemento, "gtNPrioridad")

            txtCoefEnergia.DataBindings.Clear()
            txtCoefEnergia.DataBindings.Add("text", Me.m_Elemento, "pCoefEnergia")

            txtQMax.DataBindings.Clear()
            txtQMax.DataBindings.Add("text", Me.m_Elemento, "pQMax")

            txtCotaMinima.DataBindings.Clear()
            txtCotaMinima.DataBindings.Add("text", Me.m_Elemento, "pCMinTurb")

            txtSaltoBruto.DataBindings.Clear()
            ' One field holds either the gross head or the base level, depending on whether a
            ' reservoir at the foot is chosen.
            txtSaltoBruto.DataBindings.Add("text", Me.m_Elemento, "PSBCBC")

            ' SimRisk
            txtRKCoefRestr.DataBindings.Clear()
            txtRKCoefRestr.DataBindings.Add("text", Me.m_Elemento, "RKCoefRestr")

            cmbIndicadores.DataBindings.Clear()
            ' Null or 0 is stored in the row as -1 before binding, so the combo binds to a number
            ' and shows no alarm indicator. This writes to the row itself, even if the dialog is
            ' later cancelled.
            If Me.m_Elemento.IsgtIndAlarmaNull OrElse Me.m_Elemento.gtIndAlarma = 0 Then
                Me.m_Elemento.gtIndAlarma = -1
            End If

            cmbIndicadores.DataBindings.Clear()
            cmbIndicadores.DataBindings.Add("selectedvalue", Me.m_Elemento, "gtIndAlarma")

            ' Same rule for the reservoir at the foot: -1 means none. It also sets the meaning of
            ' the head field; see cmbEmbalseAPie_SelectedIndexChanged.
            If Me.m_Elemento.IspCodEmbalsePieNull OrElse Me.m_Elemento.pCodEmbalsePie = 0 Then
                Me.m_Elemento.pCodEmbalsePie = -1
            End If

            cmbEmbalseAPie.DataBindings.Clear()
            cmbEmbalseAPie.DataBindings.Add("selectedvalue", Me.m_Elemento, "pCodEmbalsePie")

        End Set

    End Property

    Public Property CaudalObjetivo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalObjetivo
        End Get
        Set(ByVal Value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The grid and the getter use the table returned by OrdenarMesesDataset, so months
            ' show in its order.
            m_CaudalObjetivo = general.OrdenarMesesDataset(Value)
            dwCaudalMinimo.AutoGenerateColumns = False
            dwCaudalMinimo.DataSource = Me.m_CaudalObjetivo
        End Set
    End Property
    Public WriteOnly Property ListaIndicadores() As AQTDataSet.IndicAlarmaDataTable
        Set(ByVal Value As AQTDataSet.IndicAlarmaDataTable)
            cmbIndicadores.DataSource = Value
        End Set
    End Property
    Public WriteOnly Property ListaEmbalses() As AQTDataSet.TAuxEscElemDataTable
        Set(ByVal Value As AQTDataSet.TAuxEscElemDataTable)
            cmbEmbalseAPie.DataSource = Value
        End Set
    End Property
    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' Each read copies the name box into the row. Escenario must be set before it is read.
            Me.m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal Value As AQTDataSet.TAuxEscElemRow)
            Me.m_Escenario = Value
            txtNombre.Text = Me.m_Escenario.NomElem
        End Set
    End Property

    Private Sub dwCaudalMinimo_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwCaudalMinimo.CellContentClick

    End Sub
    Private Sub dwCaudalMinimo_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwCaudalMinimo.CellEnter
        ' Read-only cells, such as the month name, are skipped so editing moves on to the value
        ' column.
        If sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwCaudalMinimo.DataError
        ' Only commit errors show a message. Other data errors are handled here and go unreported.
        If (e.Context And DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Dim indicador As Integer = Main.MostrarIndicadores(True)
        cmbIndicadores.DataSource = Main.AqtData.DameListaIndicadores
        cmbIndicadores.SelectedValue = indicador
        ' The selection set in code is also written straight to the row, not left to the binding.
        m_Elemento.gtIndAlarma = cmbIndicadores.SelectedValue

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub cmbEmbalseAPie_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEmbalseAPie.SelectedIndexChanged
        ' A negative value means no reservoir at the foot.
        If Me.cmbEmbalseAPie.SelectedValue < 0 Then
            Me.lblSaltoBruto.Text = "Salto bruto (m)"
        Else
            Me.lblSaltoBruto.Text = "Cota base de la central"
        End If

    End Sub
End Class
