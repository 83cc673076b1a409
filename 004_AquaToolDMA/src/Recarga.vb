''' <summary>
''' Dialog for an artificial recharge element: the name is edited through the scenario row, the
''' element row is bound to the form, and elementary actions are filtered to the element's
''' destination aquifer.
''' </summary>
Public Class Recarga
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Elemento As AQTDataSet.RecargaArtifRow
    Private m_Acciones As AQTDataSet.TAuxAccElemDataTable

    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' The edited name reaches the row only when this getter is read.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public Property Elemento() As AQTDataSet.RecargaArtifRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.RecargaArtifRow)
            m_Elemento = value
            Me.RecargaArtifBindingSource.DataSource = m_Elemento
        End Set
    End Property

    Public WriteOnly Property AccionesElementales() As AQTDataSet.TAuxAccElemDataTable
        Set(ByVal value As AQTDataSet.TAuxAccElemDataTable)
            ' Elemento must be assigned first, because the filter reads its destination aquifer
            ' code.
            m_Acciones = value
            TAuxAccElemBindingSource.DataSource = m_Acciones
            ' Filters the default view that the binding source shows; for example, CodAcuifDestino
            ' 3 gives "CodAcu=3 or CodAcu=-1", listing aquifer 3's actions plus those coded -1.
            m_Acciones.DefaultView.RowFilter = "CodAcu=" & m_Elemento.CodAcuifDestino & " or CodAcu=-1"
        End Set
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
