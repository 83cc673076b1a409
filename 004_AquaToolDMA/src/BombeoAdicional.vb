''' <summary>
''' Edits one additional pumping element: its name through the scenario row, and its pumping values
''' through data bindings on a BombeosAdicRow. AccionesElementales and ParamControl must be assigned
''' before Elemento, because the Elemento setter hands those tables to the combo binding sources,
''' filtered by the aquifer pumped from. Each assignment of Elemento clears and rebuilds the
''' bindings, and accepting closes the form with DialogResult OK.
''' </summary>
Public Class BombeoAdicional
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Elemento As AQTDataSet.BombeosAdicRow
    Private m_Acciones As AQTDataSet.TAuxAccElemDataTable
    Private m_ParamControl As AQTDataSet.TAuxParContDataTable

    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' The typed name reaches the row only when this getter runs, and the setter must have
            ' run first.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public WriteOnly Property AccionesElementales() As AQTDataSet.TAuxAccElemDataTable
        Set(ByVal value As AQTDataSet.TAuxAccElemDataTable)
            m_Acciones = value
        End Set
    End Property

    Public WriteOnly Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Set(ByVal value As AQTDataSet.TAuxParContDataTable)
            m_ParamControl = value
        End Set
    End Property

    Public Property Elemento() As AQTDataSet.BombeosAdicRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.BombeosAdicRow)
            m_Elemento = value
            'las listas se limitan al acuífero del que se bombea
            TAuxAccElemBindingSource.DataSource = m_Acciones
            ' With pCodAcuifBombeo = 7 this gives "CodAcu=-1 or CodAcu=7", so rows coded -1 stay
            ' listed for any aquifer.
            TAuxAccElemBindingSource.Filter = "CodAcu=-1 or CodAcu=" & m_Elemento.pCodAcuifBombeo
            TAuxParContBindingSource.DataSource = m_ParamControl
            TAuxParContBindingSource.Filter = "CodAcu=-1 or CodAcu=" & m_Elemento.pCodAcuifBombeo
            ' Without clearing, a second Elemento assignment would make DataBindings.Add throw for
            ' a property that is already bound.
            For Each c As Control In New Control() {txtgtQMaxBombeo, txtgtNPrioridad, txtgtNivelSumMax, txtgtValUmbPC, cmbAccionElem, cmbParamControl}
                c.DataBindings.Clear()
            Next
            txtgtQMaxBombeo.DataBindings.Add("text", m_Elemento, "gtQMaxBombeo")
            txtgtNPrioridad.DataBindings.Add("text", m_Elemento, "gtNPrioridad")
            txtgtNivelSumMax.DataBindings.Add("text", m_Elemento, "gtNivelSumMax")
            txtgtValUmbPC.DataBindings.Add("text", m_Elemento, "gtValUmbPC")
            cmbAccionElem.DataBindings.Add("selectedvalue", m_Elemento, "pAccElemBombeo")
            cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "pParContBombeo")
        End Set
    End Property

    Private Sub cmbParamControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParamControl.SelectedIndexChanged
        ' The threshold can be edited only when the control parameter code is positive; no
        ' selection, or a code of 0 or less, disables it.
        txtgtValUmbPC.Enabled = (cmbParamControl.SelectedValue IsNot Nothing AndAlso cmbParamControl.SelectedValue > 0)
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
